Partial Class frm_home
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_home))
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ListViewItem1 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"1"}, -1, System.Drawing.SystemColors.WindowText, System.Drawing.SystemColors.Window, New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte)))
        Dim ListViewItem2 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"2"}, -1, System.Drawing.SystemColors.WindowText, System.Drawing.SystemColors.Window, New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte)))
        Dim ListViewItem3 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"3"}, -1, System.Drawing.SystemColors.WindowText, System.Drawing.SystemColors.Window, New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte)))
        Dim ListViewItem4 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("4")
        Dim ListViewItem5 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("5")
        Dim ListViewItem6 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("6")
        Dim ListViewItem7 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("7")
        Dim ListViewItem8 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("8")
        Dim ListViewItem9 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("9")
        Dim ListViewItem10 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("10")
        Dim ListViewItem11 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("11")
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ListViewItem12 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {""}, -1, System.Drawing.SystemColors.WindowText, System.Drawing.SystemColors.Window, New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte)))
        Dim ListViewItem13 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {""}, -1, System.Drawing.SystemColors.WindowText, System.Drawing.SystemColors.Window, New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte)))
        Dim ListViewItem14 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {""}, -1, System.Drawing.SystemColors.WindowText, System.Drawing.SystemColors.Window, New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte)))
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.SBXPC1 = New AxSBXPCLib.AxSBXPC()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.bt_write = New System.Windows.Forms.Button()
        Me.bt_read = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.dgvPassTime = New System.Windows.Forms.DataGridView()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cmbVerifyMode = New System.Windows.Forms.ComboBox()
        Me.dtpTime = New System.Windows.Forms.DateTimePicker()
        Me.fgTZ = New AxMSFlexGridLib.AxMSFlexGrid()
        Me.lvTZ = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Setpasstime = New System.Windows.Forms.Button()
        Me.Getpasstime = New System.Windows.Forms.Button()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.SplitContainer4 = New System.Windows.Forms.SplitContainer()
        Me.Splitter2 = New System.Windows.Forms.Splitter()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Splitter1 = New System.Windows.Forms.Splitter()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.btDelAllUser = New System.Windows.Forms.Button()
        Me.btDelUser = New System.Windows.Forms.Button()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cmbGp = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cmbTz3 = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.userDinTextBox = New System.Windows.Forms.NumericUpDown()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.cmbTz1 = New System.Windows.Forms.ComboBox()
        Me.cmbTz2 = New System.Windows.Forms.ComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.btWriteTz = New System.Windows.Forms.Button()
        Me.btReadTz = New System.Windows.Forms.Button()
        Me.cmbZone3 = New System.Windows.Forms.ComboBox()
        Me.cmbZone2 = New System.Windows.Forms.ComboBox()
        Me.cmbZone1 = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.cmbAcceptMd = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.btWriteMode = New System.Windows.Forms.Button()
        Me.btReadMode = New System.Windows.Forms.Button()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.btWriteUnGroup = New System.Windows.Forms.Button()
        Me.btReadUnGroup = New System.Windows.Forms.Button()
        Me.cmbUnlockGroup = New System.Windows.Forms.ComboBox()
        Me.fgUngroup = New AxMSFlexGridLib.AxMSFlexGrid()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.cmbGroup = New System.Windows.Forms.ComboBox()
        Me.btWriteGroup = New System.Windows.Forms.Button()
        Me.btReadGroup = New System.Windows.Forms.Button()
        Me.fgGroup = New AxMSFlexGridLib.AxMSFlexGrid()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.SplitContainer5 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer6 = New System.Windows.Forms.SplitContainer()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.setUnlockgroup = New System.Windows.Forms.Button()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.getUnLockgroup = New System.Windows.Forms.Button()
        Me.lockTextBox1 = New System.Windows.Forms.TextBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.lockTextBox2 = New System.Windows.Forms.TextBox()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.lockTextBox3 = New System.Windows.Forms.TextBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.lockTextBox4 = New System.Windows.Forms.TextBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.lockTextBox5 = New System.Windows.Forms.TextBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.lockTextBox6 = New System.Windows.Forms.TextBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.lockTextBox7 = New System.Windows.Forms.TextBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.lockTextBox8 = New System.Windows.Forms.TextBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.lockTextBox9 = New System.Windows.Forms.TextBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.lockTextBox10 = New System.Windows.Forms.TextBox()
        Me.SplitContainer8 = New System.Windows.Forms.SplitContainer()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.imagesLarge = New System.Windows.Forms.ImageList(Me.components)
        Me.timenum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.start = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.out = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.SBXPC1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.dgvPassTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fgTZ, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        Me.SplitContainer4.Panel1.SuspendLayout()
        Me.SplitContainer4.Panel2.SuspendLayout()
        Me.SplitContainer4.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.userDinTextBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.fgUngroup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.fgGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl2.SuspendLayout()
        Me.SplitContainer5.Panel1.SuspendLayout()
        Me.SplitContainer5.Panel2.SuspendLayout()
        Me.SplitContainer5.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SplitContainer6.Panel1.SuspendLayout()
        Me.SplitContainer6.Panel2.SuspendLayout()
        Me.SplitContainer6.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.SplitContainer8.Panel1.SuspendLayout()
        Me.SplitContainer8.Panel2.SuspendLayout()
        Me.SplitContainer8.SuspendLayout()
        Me.SuspendLayout()
        '
        'SBXPC1
        '
        Me.SBXPC1.Enabled = True
        Me.SBXPC1.Location = New System.Drawing.Point(215, 291)
        Me.SBXPC1.Name = "SBXPC1"
        Me.SBXPC1.OcxState = CType(resources.GetObject("SBXPC1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.SBXPC1.Size = New System.Drawing.Size(77, 27)
        Me.SBXPC1.TabIndex = 170
        Me.SBXPC1.Visible = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Enabled = False
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(781, 375)
        Me.TabControl1.TabIndex = 3
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.bt_write)
        Me.TabPage1.Controls.Add(Me.bt_read)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.NumericUpDown1)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.cmbVerifyMode)
        Me.TabPage1.Controls.Add(Me.dtpTime)
        Me.TabPage1.Controls.Add(Me.fgTZ)
        Me.TabPage1.Controls.Add(Me.lvTZ)
        Me.TabPage1.Controls.Add(Me.SBXPC1)
        Me.TabPage1.Controls.Add(Me.Setpasstime)
        Me.TabPage1.Controls.Add(Me.Getpasstime)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(773, 349)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Pass Time"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'bt_write
        '
        Me.bt_write.Location = New System.Drawing.Point(173, 286)
        Me.bt_write.Name = "bt_write"
        Me.bt_write.Size = New System.Drawing.Size(75, 23)
        Me.bt_write.TabIndex = 184
        Me.bt_write.Text = "Write"
        Me.bt_write.UseVisualStyleBackColor = True
        Me.bt_write.Visible = False
        '
        'bt_read
        '
        Me.bt_read.Location = New System.Drawing.Point(84, 286)
        Me.bt_read.Name = "bt_read"
        Me.bt_read.Size = New System.Drawing.Size(75, 23)
        Me.bt_read.TabIndex = 183
        Me.bt_read.Text = "Read"
        Me.bt_read.UseVisualStyleBackColor = True
        Me.bt_read.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.dgvPassTime)
        Me.GroupBox2.Location = New System.Drawing.Point(17, 53)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(299, 227)
        Me.GroupBox2.TabIndex = 182
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Pass Time"
        Me.GroupBox2.Visible = False
        '
        'dgvPassTime
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvPassTime.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.dgvPassTime.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvPassTime.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.timenum, Me.start, Me.[out]})
        Me.dgvPassTime.Location = New System.Drawing.Point(7, 20)
        Me.dgvPassTime.Name = "dgvPassTime"
        Me.dgvPassTime.Size = New System.Drawing.Size(285, 201)
        Me.dgvPassTime.TabIndex = 0
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New System.Drawing.Point(102, 24)
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(57, 20)
        Me.NumericUpDown1.TabIndex = 181
        Me.NumericUpDown1.Value = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDown1.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(21, 27)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(78, 13)
        Me.Label5.TabIndex = 180
        Me.Label5.Text = "Time Zone No."
        Me.Label5.Visible = False
        '
        'cmbVerifyMode
        '
        Me.cmbVerifyMode.AutoCompleteCustomSource.AddRange(New String() {"FP|CD|PWD", "FP", "CD", "PWD", "FP&CD", "FP&PWD", "CD&PWD", "FP&CD&PWD"})
        Me.cmbVerifyMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbVerifyMode.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbVerifyMode.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbVerifyMode.FormattingEnabled = True
        Me.cmbVerifyMode.Items.AddRange(New Object() {"FP|CD|PWD", "FP", "CD", "PWD", "FP&CD", "FP&PWD", "CD&PWD", "FP&CD&PWD"})
        Me.cmbVerifyMode.Location = New System.Drawing.Point(280, 61)
        Me.cmbVerifyMode.Name = "cmbVerifyMode"
        Me.cmbVerifyMode.Size = New System.Drawing.Size(101, 23)
        Me.cmbVerifyMode.TabIndex = 174
        Me.cmbVerifyMode.Visible = False
        '
        'dtpTime
        '
        Me.dtpTime.CustomFormat = "HH:mm"
        Me.dtpTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.dtpTime.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpTime.Location = New System.Drawing.Point(149, 62)
        Me.dtpTime.Name = "dtpTime"
        Me.dtpTime.ShowUpDown = True
        Me.dtpTime.Size = New System.Drawing.Size(73, 22)
        Me.dtpTime.TabIndex = 176
        Me.dtpTime.Value = New Date(2012, 11, 20, 0, 0, 0, 0)
        Me.dtpTime.Visible = False
        '
        'fgTZ
        '
        Me.fgTZ.Location = New System.Drawing.Point(79, 41)
        Me.fgTZ.Name = "fgTZ"
        Me.fgTZ.OcxState = CType(resources.GetObject("fgTZ.OcxState"), System.Windows.Forms.AxHost.State)
        Me.fgTZ.Size = New System.Drawing.Size(401, 187)
        Me.fgTZ.TabIndex = 179
        Me.fgTZ.Visible = False
        '
        'lvTZ
        '
        Me.lvTZ.BackColor = System.Drawing.Color.White
        Me.lvTZ.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2})
        Me.lvTZ.FullRowSelect = True
        Me.lvTZ.GridLines = True
        ListViewItem1.StateImageIndex = 0
        ListViewItem2.StateImageIndex = 0
        ListViewItem3.StateImageIndex = 0
        Me.lvTZ.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem1, ListViewItem2, ListViewItem3, ListViewItem4, ListViewItem5, ListViewItem6, ListViewItem7, ListViewItem8, ListViewItem9, ListViewItem10, ListViewItem11})
        Me.lvTZ.Location = New System.Drawing.Point(17, 16)
        Me.lvTZ.Name = "lvTZ"
        Me.lvTZ.Size = New System.Drawing.Size(486, 212)
        Me.lvTZ.TabIndex = 172
        Me.lvTZ.UseCompatibleStateImageBehavior = False
        Me.lvTZ.View = System.Windows.Forms.View.Details
        Me.lvTZ.Visible = False
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "TZ No."
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Detail"
        Me.ColumnHeader2.Width = 400
        '
        'Setpasstime
        '
        Me.Setpasstime.Location = New System.Drawing.Point(403, 252)
        Me.Setpasstime.Name = "Setpasstime"
        Me.Setpasstime.Size = New System.Drawing.Size(100, 29)
        Me.Setpasstime.TabIndex = 100
        Me.Setpasstime.TabStop = False
        Me.Setpasstime.Text = "Write"
        Me.Setpasstime.UseVisualStyleBackColor = True
        Me.Setpasstime.Visible = False
        '
        'Getpasstime
        '
        Me.Getpasstime.Location = New System.Drawing.Point(297, 252)
        Me.Getpasstime.Name = "Getpasstime"
        Me.Getpasstime.Size = New System.Drawing.Size(100, 29)
        Me.Getpasstime.TabIndex = 99
        Me.Getpasstime.Text = "Read"
        Me.Getpasstime.UseVisualStyleBackColor = True
        Me.Getpasstime.Visible = False
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.SplitContainer4)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(773, 349)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "User Setting"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'SplitContainer4
        '
        Me.SplitContainer4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer4.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer4.Location = New System.Drawing.Point(3, 3)
        Me.SplitContainer4.Name = "SplitContainer4"
        '
        'SplitContainer4.Panel1
        '
        Me.SplitContainer4.Panel1.Controls.Add(Me.Splitter2)
        Me.SplitContainer4.Panel1.Controls.Add(Me.DataGridView2)
        Me.SplitContainer4.Panel1.Controls.Add(Me.Panel3)
        Me.SplitContainer4.Panel1.Controls.Add(Me.Splitter1)
        Me.SplitContainer4.Panel1.Controls.Add(Me.DataGridView1)
        Me.SplitContainer4.Panel1.Controls.Add(Me.Panel2)
        '
        'SplitContainer4.Panel2
        '
        Me.SplitContainer4.Panel2.Controls.Add(Me.Label4)
        Me.SplitContainer4.Panel2.Controls.Add(Me.cmbGp)
        Me.SplitContainer4.Panel2.Controls.Add(Me.Label3)
        Me.SplitContainer4.Panel2.Controls.Add(Me.cmbTz3)
        Me.SplitContainer4.Panel2.Controls.Add(Me.Label2)
        Me.SplitContainer4.Panel2.Controls.Add(Me.Label1)
        Me.SplitContainer4.Panel2.Controls.Add(Me.ProgressBar1)
        Me.SplitContainer4.Panel2.Controls.Add(Me.Button7)
        Me.SplitContainer4.Panel2.Controls.Add(Me.GroupBox1)
        Me.SplitContainer4.Panel2.Controls.Add(Me.RadioButton2)
        Me.SplitContainer4.Panel2.Controls.Add(Me.RadioButton1)
        Me.SplitContainer4.Panel2.Controls.Add(Me.cmbTz1)
        Me.SplitContainer4.Panel2.Controls.Add(Me.cmbTz2)
        Me.SplitContainer4.Panel2.Controls.Add(Me.Button1)
        Me.SplitContainer4.Size = New System.Drawing.Size(767, 343)
        Me.SplitContainer4.SplitterDistance = 537
        Me.SplitContainer4.TabIndex = 0
        '
        'Splitter2
        '
        Me.Splitter2.Location = New System.Drawing.Point(289, 24)
        Me.Splitter2.Name = "Splitter2"
        Me.Splitter2.Size = New System.Drawing.Size(3, 293)
        Me.Splitter2.TabIndex = 6
        Me.Splitter2.TabStop = False
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AllowUserToResizeRows = False
        Me.DataGridView2.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11})
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView2.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridView2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView2.GridColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DataGridView2.Location = New System.Drawing.Point(289, 24)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView2.RowHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridView2.RowHeadersVisible = False
        Me.DataGridView2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataGridView2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView2.Size = New System.Drawing.Size(248, 293)
        Me.DataGridView2.TabIndex = 15
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.HeaderText = "Dn No."
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Width = 80
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.HeaderText = "Emp No."
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Width = 80
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.HeaderText = "Name-Sername"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Width = 120
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Button11)
        Me.Panel3.Controls.Add(Me.Button10)
        Me.Panel3.Controls.Add(Me.Button9)
        Me.Panel3.Controls.Add(Me.Button8)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel3.Location = New System.Drawing.Point(250, 24)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(39, 293)
        Me.Panel3.TabIndex = 5
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(3, 207)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(34, 23)
        Me.Button11.TabIndex = 3
        Me.Button11.Text = "<<"
        Me.Button11.UseVisualStyleBackColor = True
        Me.Button11.Visible = False
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(3, 181)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(34, 23)
        Me.Button10.TabIndex = 2
        Me.Button10.Text = "<"
        Me.Button10.UseVisualStyleBackColor = True
        Me.Button10.Visible = False
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(3, 143)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(34, 23)
        Me.Button9.TabIndex = 1
        Me.Button9.Text = ">>"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(3, 115)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(34, 23)
        Me.Button8.TabIndex = 0
        Me.Button8.Text = ">"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Splitter1
        '
        Me.Splitter1.Location = New System.Drawing.Point(247, 24)
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(3, 293)
        Me.Splitter1.TabIndex = 4
        Me.Splitter1.TabStop = False
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column5, Me.Column4, Me.Column6})
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Left
        Me.DataGridView1.GridColor = System.Drawing.Color.DarkGray
        Me.DataGridView1.Location = New System.Drawing.Point(0, 24)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(247, 293)
        Me.DataGridView1.TabIndex = 2
        '
        'Column5
        '
        Me.Column5.HeaderText = "Dn No."
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        Me.Column5.Width = 80
        '
        'Column4
        '
        Me.Column4.HeaderText = "Emp No."
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.Width = 60
        '
        'Column6
        '
        Me.Column6.HeaderText = "Name-Sername"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.btDelAllUser)
        Me.Panel2.Controls.Add(Me.btDelUser)
        Me.Panel2.Controls.Add(Me.ComboBox4)
        Me.Panel2.Controls.Add(Me.ComboBox5)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(537, 24)
        Me.Panel2.TabIndex = 0
        '
        'btDelAllUser
        '
        Me.btDelAllUser.Location = New System.Drawing.Point(409, 19)
        Me.btDelAllUser.Name = "btDelAllUser"
        Me.btDelAllUser.Size = New System.Drawing.Size(101, 23)
        Me.btDelAllUser.TabIndex = 24
        Me.btDelAllUser.Text = "Delete All User"
        Me.btDelAllUser.UseVisualStyleBackColor = True
        '
        'btDelUser
        '
        Me.btDelUser.Location = New System.Drawing.Point(325, 19)
        Me.btDelUser.Name = "btDelUser"
        Me.btDelUser.Size = New System.Drawing.Size(78, 23)
        Me.btDelUser.TabIndex = 23
        Me.btDelUser.Text = "Delete User"
        Me.btDelUser.UseVisualStyleBackColor = True
        '
        'ComboBox4
        '
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Location = New System.Drawing.Point(15, 17)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(112, 21)
        Me.ComboBox4.TabIndex = 22
        '
        'ComboBox5
        '
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Location = New System.Drawing.Point(133, 17)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(142, 21)
        Me.ComboBox5.TabIndex = 21
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 130)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(61, 13)
        Me.Label4.TabIndex = 46
        Me.Label4.Text = "User Group"
        '
        'cmbGp
        '
        Me.cmbGp.FormattingEnabled = True
        Me.cmbGp.Items.AddRange(New Object() {"-----", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        Me.cmbGp.Location = New System.Drawing.Point(85, 126)
        Me.cmbGp.Name = "cmbGp"
        Me.cmbGp.Size = New System.Drawing.Size(89, 21)
        Me.cmbGp.TabIndex = 45
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 104)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(67, 13)
        Me.Label3.TabIndex = 44
        Me.Label3.Text = "Time Zone 3"
        '
        'cmbTz3
        '
        Me.cmbTz3.FormattingEnabled = True
        Me.cmbTz3.Location = New System.Drawing.Point(85, 100)
        Me.cmbTz3.Name = "cmbTz3"
        Me.cmbTz3.Size = New System.Drawing.Size(89, 21)
        Me.cmbTz3.TabIndex = 43
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 81)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(67, 13)
        Me.Label2.TabIndex = 42
        Me.Label2.Text = "Time Zone 2"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(14, 54)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 13)
        Me.Label1.TabIndex = 41
        Me.Label1.Text = "Time Zone 1"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(118, 0)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(135, 15)
        Me.ProgressBar1.TabIndex = 40
        Me.ProgressBar1.Visible = False
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(19, 212)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(92, 52)
        Me.Button7.TabIndex = 39
        Me.Button7.Text = "Get TimeZone"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label58)
        Me.GroupBox1.Controls.Add(Me.userDinTextBox)
        Me.GroupBox1.Location = New System.Drawing.Point(19, 159)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(147, 43)
        Me.GroupBox1.TabIndex = 38
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "User Information"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(6, 16)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(43, 13)
        Me.Label58.TabIndex = 22
        Me.Label58.Text = "User ID"
        '
        'userDinTextBox
        '
        Me.userDinTextBox.Location = New System.Drawing.Point(72, 16)
        Me.userDinTextBox.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.userDinTextBox.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.userDinTextBox.Name = "userDinTextBox"
        Me.userDinTextBox.Size = New System.Drawing.Size(72, 20)
        Me.userDinTextBox.TabIndex = 1
        Me.userDinTextBox.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(85, 24)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(60, 17)
        Me.RadioButton2.TabIndex = 37
        Me.RadioButton2.Text = "Custom"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(19, 24)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(60, 17)
        Me.RadioButton1.TabIndex = 36
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "by Lists"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'cmbTz1
        '
        Me.cmbTz1.FormattingEnabled = True
        Me.cmbTz1.Location = New System.Drawing.Point(85, 53)
        Me.cmbTz1.Name = "cmbTz1"
        Me.cmbTz1.Size = New System.Drawing.Size(89, 21)
        Me.cmbTz1.TabIndex = 32
        '
        'cmbTz2
        '
        Me.cmbTz2.FormattingEnabled = True
        Me.cmbTz2.Location = New System.Drawing.Point(85, 77)
        Me.cmbTz2.Name = "cmbTz2"
        Me.cmbTz2.Size = New System.Drawing.Size(89, 21)
        Me.cmbTz2.TabIndex = 31
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(117, 211)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(92, 52)
        Me.Button1.TabIndex = 30
        Me.Button1.Text = "Set Time Zone"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.SplitContainer2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(773, 349)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Setting"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.SplitContainer2.Location = New System.Drawing.Point(3, 3)
        Me.SplitContainer2.Name = "SplitContainer2"
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.GroupBox5)
        Me.SplitContainer2.Panel1.Controls.Add(Me.GroupBox4)
        Me.SplitContainer2.Size = New System.Drawing.Size(767, 343)
        Me.SplitContainer2.SplitterDistance = 738
        Me.SplitContainer2.TabIndex = 114
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.btWriteTz)
        Me.GroupBox5.Controls.Add(Me.btReadTz)
        Me.GroupBox5.Controls.Add(Me.cmbZone3)
        Me.GroupBox5.Controls.Add(Me.cmbZone2)
        Me.GroupBox5.Controls.Add(Me.cmbZone1)
        Me.GroupBox5.Controls.Add(Me.Label10)
        Me.GroupBox5.Controls.Add(Me.Label9)
        Me.GroupBox5.Controls.Add(Me.Label8)
        Me.GroupBox5.Location = New System.Drawing.Point(15, 154)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(331, 139)
        Me.GroupBox5.TabIndex = 1
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Door Access Timezone"
        '
        'btWriteTz
        '
        Me.btWriteTz.Location = New System.Drawing.Point(201, 103)
        Me.btWriteTz.Name = "btWriteTz"
        Me.btWriteTz.Size = New System.Drawing.Size(77, 26)
        Me.btWriteTz.TabIndex = 7
        Me.btWriteTz.Text = "Write"
        Me.btWriteTz.UseVisualStyleBackColor = True
        '
        'btReadTz
        '
        Me.btReadTz.Location = New System.Drawing.Point(89, 103)
        Me.btReadTz.Name = "btReadTz"
        Me.btReadTz.Size = New System.Drawing.Size(77, 26)
        Me.btReadTz.TabIndex = 6
        Me.btReadTz.Text = "Read"
        Me.btReadTz.UseVisualStyleBackColor = True
        '
        'cmbZone3
        '
        Me.cmbZone3.FormattingEnabled = True
        Me.cmbZone3.Location = New System.Drawing.Point(85, 76)
        Me.cmbZone3.Name = "cmbZone3"
        Me.cmbZone3.Size = New System.Drawing.Size(99, 21)
        Me.cmbZone3.TabIndex = 5
        '
        'cmbZone2
        '
        Me.cmbZone2.FormattingEnabled = True
        Me.cmbZone2.Location = New System.Drawing.Point(85, 49)
        Me.cmbZone2.Name = "cmbZone2"
        Me.cmbZone2.Size = New System.Drawing.Size(101, 21)
        Me.cmbZone2.TabIndex = 4
        '
        'cmbZone1
        '
        Me.cmbZone1.FormattingEnabled = True
        Me.cmbZone1.Location = New System.Drawing.Point(85, 22)
        Me.cmbZone1.Name = "cmbZone1"
        Me.cmbZone1.Size = New System.Drawing.Size(99, 21)
        Me.cmbZone1.TabIndex = 3
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(8, 68)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(67, 13)
        Me.Label10.TabIndex = 2
        Me.Label10.Text = "Time Zone 3"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(8, 48)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(67, 13)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "Time Zone 2"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(8, 26)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(67, 13)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Time Zone 1"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.cmbAcceptMd)
        Me.GroupBox4.Controls.Add(Me.Label7)
        Me.GroupBox4.Controls.Add(Me.Label6)
        Me.GroupBox4.Controls.Add(Me.btWriteMode)
        Me.GroupBox4.Controls.Add(Me.btReadMode)
        Me.GroupBox4.Location = New System.Drawing.Point(15, 19)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(331, 114)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "User Accept Mode"
        '
        'cmbAcceptMd
        '
        Me.cmbAcceptMd.FormattingEnabled = True
        Me.cmbAcceptMd.Items.AddRange(New Object() {"All User", "Group", "Unlock Group"})
        Me.cmbAcceptMd.Location = New System.Drawing.Point(89, 30)
        Me.cmbAcceptMd.Name = "cmbAcceptMd"
        Me.cmbAcceptMd.Size = New System.Drawing.Size(97, 21)
        Me.cmbAcceptMd.TabIndex = 4
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(18, 33)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(59, 13)
        Me.Label7.TabIndex = 3
        Me.Label7.Text = "User Mode"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(10, 27)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(0, 13)
        Me.Label6.TabIndex = 2
        '
        'btWriteMode
        '
        Me.btWriteMode.Location = New System.Drawing.Point(201, 71)
        Me.btWriteMode.Name = "btWriteMode"
        Me.btWriteMode.Size = New System.Drawing.Size(77, 26)
        Me.btWriteMode.TabIndex = 1
        Me.btWriteMode.Text = "Write"
        Me.btWriteMode.UseVisualStyleBackColor = True
        '
        'btReadMode
        '
        Me.btReadMode.Location = New System.Drawing.Point(89, 71)
        Me.btReadMode.Name = "btReadMode"
        Me.btReadMode.Size = New System.Drawing.Size(77, 26)
        Me.btReadMode.TabIndex = 0
        Me.btReadMode.Text = "Read"
        Me.btReadMode.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.SplitContainer3)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(773, 349)
        Me.TabPage4.TabIndex = 6
        Me.TabPage4.Text = "Group Setting"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'SplitContainer3
        '
        Me.SplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer3.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.SplitContainer3.Location = New System.Drawing.Point(3, 3)
        Me.SplitContainer3.Name = "SplitContainer3"
        '
        'SplitContainer3.Panel1
        '
        Me.SplitContainer3.Panel1.Controls.Add(Me.GroupBox7)
        Me.SplitContainer3.Panel1.Controls.Add(Me.GroupBox6)
        Me.SplitContainer3.Size = New System.Drawing.Size(767, 343)
        Me.SplitContainer3.SplitterDistance = 738
        Me.SplitContainer3.TabIndex = 115
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.btWriteUnGroup)
        Me.GroupBox7.Controls.Add(Me.btReadUnGroup)
        Me.GroupBox7.Controls.Add(Me.cmbUnlockGroup)
        Me.GroupBox7.Controls.Add(Me.fgUngroup)
        Me.GroupBox7.Location = New System.Drawing.Point(224, 10)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(305, 330)
        Me.GroupBox7.TabIndex = 1
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "User Unlock Group"
        '
        'btWriteUnGroup
        '
        Me.btWriteUnGroup.Location = New System.Drawing.Point(160, 185)
        Me.btWriteUnGroup.Name = "btWriteUnGroup"
        Me.btWriteUnGroup.Size = New System.Drawing.Size(77, 26)
        Me.btWriteUnGroup.TabIndex = 95
        Me.btWriteUnGroup.Text = "Write"
        Me.btWriteUnGroup.UseVisualStyleBackColor = True
        '
        'btReadUnGroup
        '
        Me.btReadUnGroup.Location = New System.Drawing.Point(67, 185)
        Me.btReadUnGroup.Name = "btReadUnGroup"
        Me.btReadUnGroup.Size = New System.Drawing.Size(77, 26)
        Me.btReadUnGroup.TabIndex = 94
        Me.btReadUnGroup.Text = "Read"
        Me.btReadUnGroup.UseVisualStyleBackColor = True
        '
        'cmbUnlockGroup
        '
        Me.cmbUnlockGroup.BackColor = System.Drawing.SystemColors.Window
        Me.cmbUnlockGroup.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbUnlockGroup.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbUnlockGroup.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbUnlockGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbUnlockGroup.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbUnlockGroup.IntegralHeight = False
        Me.cmbUnlockGroup.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "255"})
        Me.cmbUnlockGroup.Location = New System.Drawing.Point(161, 94)
        Me.cmbUnlockGroup.Name = "cmbUnlockGroup"
        Me.cmbUnlockGroup.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbUnlockGroup.Size = New System.Drawing.Size(63, 23)
        Me.cmbUnlockGroup.TabIndex = 93
        Me.cmbUnlockGroup.Visible = False
        '
        'fgUngroup
        '
        Me.fgUngroup.Location = New System.Drawing.Point(12, 17)
        Me.fgUngroup.Name = "fgUngroup"
        Me.fgUngroup.OcxState = CType(resources.GetObject("fgUngroup.OcxState"), System.Windows.Forms.AxHost.State)
        Me.fgUngroup.Size = New System.Drawing.Size(279, 151)
        Me.fgUngroup.TabIndex = 0
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.cmbGroup)
        Me.GroupBox6.Controls.Add(Me.btWriteGroup)
        Me.GroupBox6.Controls.Add(Me.btReadGroup)
        Me.GroupBox6.Controls.Add(Me.fgGroup)
        Me.GroupBox6.Location = New System.Drawing.Point(25, 10)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(193, 330)
        Me.GroupBox6.TabIndex = 0
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "User Group"
        '
        'cmbGroup
        '
        Me.cmbGroup.BackColor = System.Drawing.SystemColors.Window
        Me.cmbGroup.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbGroup.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbGroup.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbGroup.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbGroup.IntegralHeight = False
        Me.cmbGroup.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        Me.cmbGroup.Location = New System.Drawing.Point(115, 74)
        Me.cmbGroup.Name = "cmbGroup"
        Me.cmbGroup.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbGroup.Size = New System.Drawing.Size(72, 23)
        Me.cmbGroup.TabIndex = 94
        Me.cmbGroup.Visible = False
        '
        'btWriteGroup
        '
        Me.btWriteGroup.Location = New System.Drawing.Point(110, 296)
        Me.btWriteGroup.Name = "btWriteGroup"
        Me.btWriteGroup.Size = New System.Drawing.Size(77, 26)
        Me.btWriteGroup.TabIndex = 96
        Me.btWriteGroup.Text = "Write"
        Me.btWriteGroup.UseVisualStyleBackColor = True
        '
        'btReadGroup
        '
        Me.btReadGroup.Location = New System.Drawing.Point(18, 296)
        Me.btReadGroup.Name = "btReadGroup"
        Me.btReadGroup.Size = New System.Drawing.Size(77, 26)
        Me.btReadGroup.TabIndex = 95
        Me.btReadGroup.Text = "Read"
        Me.btReadGroup.UseVisualStyleBackColor = True
        '
        'fgGroup
        '
        Me.fgGroup.Location = New System.Drawing.Point(18, 23)
        Me.fgGroup.Name = "fgGroup"
        Me.fgGroup.OcxState = CType(resources.GetObject("fgGroup.OcxState"), System.Windows.Forms.AxHost.State)
        Me.fgGroup.Size = New System.Drawing.Size(159, 262)
        Me.fgGroup.TabIndex = 0
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage5)
        Me.TabControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl2.Location = New System.Drawing.Point(0, 0)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(96, 100)
        Me.TabControl2.TabIndex = 0
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.White
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(88, 74)
        Me.TabPage5.TabIndex = 0
        Me.TabPage5.Text = "Force Door State"
        '
        'SplitContainer5
        '
        Me.SplitContainer5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer5.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.SplitContainer5.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer5.Name = "SplitContainer5"
        '
        'SplitContainer5.Panel1
        '
        Me.SplitContainer5.Panel1.Controls.Add(Me.SplitContainer1)
        '
        'SplitContainer5.Panel2
        '
        Me.SplitContainer5.Panel2.Controls.Add(Me.TabControl2)
        Me.SplitContainer5.Panel2Collapsed = True
        Me.SplitContainer5.Size = New System.Drawing.Size(976, 498)
        Me.SplitContainer5.SplitterDistance = 695
        Me.SplitContainer5.TabIndex = 2
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.SplitContainer6)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Panel4)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer8)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Panel1)
        Me.SplitContainer1.Size = New System.Drawing.Size(976, 498)
        Me.SplitContainer1.SplitterDistance = 191
        Me.SplitContainer1.TabIndex = 0
        '
        'SplitContainer6
        '
        Me.SplitContainer6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer6.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer6.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer6.Name = "SplitContainer6"
        Me.SplitContainer6.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer6.Panel1
        '
        Me.SplitContainer6.Panel1.Controls.Add(Me.ListView1)
        '
        'SplitContainer6.Panel2
        '
        Me.SplitContainer6.Panel2.Controls.Add(Me.Button2)
        Me.SplitContainer6.Panel2.Controls.Add(Me.Button14)
        Me.SplitContainer6.Size = New System.Drawing.Size(191, 498)
        Me.SplitContainer6.SplitterDistance = 328
        Me.SplitContainer6.TabIndex = 28
        '
        'ListView1
        '
        Me.ListView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView1.FullRowSelect = True
        Me.ListView1.GridLines = True
        Me.ListView1.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem12, ListViewItem13, ListViewItem14})
        Me.ListView1.Location = New System.Drawing.Point(0, 0)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(191, 328)
        Me.ListView1.TabIndex = 26
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'Button2
        '
        Me.Button2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Button2.Location = New System.Drawing.Point(0, 32)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(191, 31)
        Me.Button2.TabIndex = 0
        Me.Button2.Text = "Connect"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Dock = System.Windows.Forms.DockStyle.Top
        Me.Button14.Location = New System.Drawing.Point(0, 0)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(191, 32)
        Me.Button14.TabIndex = 1
        Me.Button14.Text = "disconnect"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.setUnlockgroup)
        Me.Panel4.Controls.Add(Me.Label67)
        Me.Panel4.Controls.Add(Me.getUnLockgroup)
        Me.Panel4.Controls.Add(Me.lockTextBox1)
        Me.Panel4.Controls.Add(Me.Label66)
        Me.Panel4.Controls.Add(Me.lockTextBox2)
        Me.Panel4.Controls.Add(Me.Label65)
        Me.Panel4.Controls.Add(Me.lockTextBox3)
        Me.Panel4.Controls.Add(Me.Label64)
        Me.Panel4.Controls.Add(Me.lockTextBox4)
        Me.Panel4.Controls.Add(Me.Label63)
        Me.Panel4.Controls.Add(Me.lockTextBox5)
        Me.Panel4.Controls.Add(Me.Label62)
        Me.Panel4.Controls.Add(Me.lockTextBox6)
        Me.Panel4.Controls.Add(Me.Label61)
        Me.Panel4.Controls.Add(Me.lockTextBox7)
        Me.Panel4.Controls.Add(Me.Label60)
        Me.Panel4.Controls.Add(Me.lockTextBox8)
        Me.Panel4.Controls.Add(Me.Label59)
        Me.Panel4.Controls.Add(Me.lockTextBox9)
        Me.Panel4.Controls.Add(Me.Label55)
        Me.Panel4.Controls.Add(Me.lockTextBox10)
        Me.Panel4.Location = New System.Drawing.Point(285, 30)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(590, 225)
        Me.Panel4.TabIndex = 27
        Me.Panel4.Visible = False
        '
        'setUnlockgroup
        '
        Me.setUnlockgroup.Location = New System.Drawing.Point(384, 32)
        Me.setUnlockgroup.Name = "setUnlockgroup"
        Me.setUnlockgroup.Size = New System.Drawing.Size(100, 29)
        Me.setUnlockgroup.TabIndex = 104
        Me.setUnlockgroup.Text = "Set Pass Time"
        Me.setUnlockgroup.UseVisualStyleBackColor = True
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(216, 113)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(85, 13)
        Me.Label67.TabIndex = 114
        Me.Label67.Text = "Unlock Group10"
        '
        'getUnLockgroup
        '
        Me.getUnLockgroup.Location = New System.Drawing.Point(384, 3)
        Me.getUnLockgroup.Name = "getUnLockgroup"
        Me.getUnLockgroup.Size = New System.Drawing.Size(100, 29)
        Me.getUnLockgroup.TabIndex = 103
        Me.getUnLockgroup.Text = "Get Pass Time"
        Me.getUnLockgroup.UseVisualStyleBackColor = True
        '
        'lockTextBox1
        '
        Me.lockTextBox1.Location = New System.Drawing.Point(94, 9)
        Me.lockTextBox1.Name = "lockTextBox1"
        Me.lockTextBox1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lockTextBox1.Size = New System.Drawing.Size(77, 20)
        Me.lockTextBox1.TabIndex = 1
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(216, 87)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(79, 13)
        Me.Label66.TabIndex = 113
        Me.Label66.Text = "Unlock Group9"
        '
        'lockTextBox2
        '
        Me.lockTextBox2.Location = New System.Drawing.Point(94, 35)
        Me.lockTextBox2.Name = "lockTextBox2"
        Me.lockTextBox2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lockTextBox2.Size = New System.Drawing.Size(77, 20)
        Me.lockTextBox2.TabIndex = 2
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(216, 58)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(79, 13)
        Me.Label65.TabIndex = 112
        Me.Label65.Text = "Unlock Group8"
        '
        'lockTextBox3
        '
        Me.lockTextBox3.Location = New System.Drawing.Point(94, 61)
        Me.lockTextBox3.Name = "lockTextBox3"
        Me.lockTextBox3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lockTextBox3.Size = New System.Drawing.Size(77, 20)
        Me.lockTextBox3.TabIndex = 3
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(216, 35)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(79, 13)
        Me.Label64.TabIndex = 111
        Me.Label64.Text = "Unlock Group7"
        '
        'lockTextBox4
        '
        Me.lockTextBox4.Location = New System.Drawing.Point(94, 87)
        Me.lockTextBox4.Name = "lockTextBox4"
        Me.lockTextBox4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lockTextBox4.Size = New System.Drawing.Size(77, 20)
        Me.lockTextBox4.TabIndex = 4
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(216, 9)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(79, 13)
        Me.Label63.TabIndex = 110
        Me.Label63.Text = "Unlock Group6"
        '
        'lockTextBox5
        '
        Me.lockTextBox5.Location = New System.Drawing.Point(94, 113)
        Me.lockTextBox5.Name = "lockTextBox5"
        Me.lockTextBox5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lockTextBox5.Size = New System.Drawing.Size(77, 20)
        Me.lockTextBox5.TabIndex = 5
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(9, 116)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(79, 13)
        Me.Label62.TabIndex = 109
        Me.Label62.Text = "Unlock Group5"
        '
        'lockTextBox6
        '
        Me.lockTextBox6.Location = New System.Drawing.Point(301, 6)
        Me.lockTextBox6.Name = "lockTextBox6"
        Me.lockTextBox6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lockTextBox6.Size = New System.Drawing.Size(77, 20)
        Me.lockTextBox6.TabIndex = 6
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(9, 90)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(79, 13)
        Me.Label61.TabIndex = 108
        Me.Label61.Text = "Unlock Group4"
        '
        'lockTextBox7
        '
        Me.lockTextBox7.Location = New System.Drawing.Point(301, 32)
        Me.lockTextBox7.Name = "lockTextBox7"
        Me.lockTextBox7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lockTextBox7.Size = New System.Drawing.Size(77, 20)
        Me.lockTextBox7.TabIndex = 7
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(9, 64)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(79, 13)
        Me.Label60.TabIndex = 107
        Me.Label60.Text = "Unlock Group3"
        '
        'lockTextBox8
        '
        Me.lockTextBox8.Location = New System.Drawing.Point(301, 58)
        Me.lockTextBox8.Name = "lockTextBox8"
        Me.lockTextBox8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lockTextBox8.Size = New System.Drawing.Size(77, 20)
        Me.lockTextBox8.TabIndex = 8
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(9, 38)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(79, 13)
        Me.Label59.TabIndex = 106
        Me.Label59.Text = "Unlock Group2"
        '
        'lockTextBox9
        '
        Me.lockTextBox9.Location = New System.Drawing.Point(301, 84)
        Me.lockTextBox9.Name = "lockTextBox9"
        Me.lockTextBox9.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lockTextBox9.Size = New System.Drawing.Size(77, 20)
        Me.lockTextBox9.TabIndex = 9
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(9, 9)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(79, 13)
        Me.Label55.TabIndex = 105
        Me.Label55.Text = "Unlock Group1"
        '
        'lockTextBox10
        '
        Me.lockTextBox10.Location = New System.Drawing.Point(301, 110)
        Me.lockTextBox10.Name = "lockTextBox10"
        Me.lockTextBox10.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lockTextBox10.Size = New System.Drawing.Size(77, 20)
        Me.lockTextBox10.TabIndex = 10
        '
        'SplitContainer8
        '
        Me.SplitContainer8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer8.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.SplitContainer8.Location = New System.Drawing.Point(0, 24)
        Me.SplitContainer8.Name = "SplitContainer8"
        Me.SplitContainer8.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer8.Panel1
        '
        Me.SplitContainer8.Panel1.Controls.Add(Me.TabControl1)
        '
        'SplitContainer8.Panel2
        '
        Me.SplitContainer8.Panel2.Controls.Add(Me.ListBox1)
        Me.SplitContainer8.Size = New System.Drawing.Size(781, 474)
        Me.SplitContainer8.SplitterDistance = 375
        Me.SplitContainer8.TabIndex = 2
        '
        'ListBox1
        '
        Me.ListBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(0, 0)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(781, 95)
        Me.ListBox1.TabIndex = 1
        '
        'Panel1
        '
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(781, 24)
        Me.Panel1.TabIndex = 0
        '
        'imagesLarge
        '
        Me.imagesLarge.ImageStream = CType(resources.GetObject("imagesLarge.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imagesLarge.TransparentColor = System.Drawing.Color.Transparent
        Me.imagesLarge.Images.SetKeyName(0, "77.gif")
        Me.imagesLarge.Images.SetKeyName(1, "88.gif")
        '
        'timenum
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.NullValue = Nothing
        Me.timenum.DefaultCellStyle = DataGridViewCellStyle8
        Me.timenum.Frozen = True
        Me.timenum.HeaderText = "No."
        Me.timenum.Name = "timenum"
        Me.timenum.ReadOnly = True
        Me.timenum.Width = 40
        '
        'start
        '
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle13.Format = "23:59"
        Me.start.DefaultCellStyle = DataGridViewCellStyle13
        Me.start.HeaderText = "Start"
        Me.start.Name = "start"
        Me.start.Width = 80
        '
        'out
        '
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle14.Format = "23:59"
        Me.out.DefaultCellStyle = DataGridViewCellStyle14
        Me.out.HeaderText = "End"
        Me.out.Name = "out"
        Me.out.Width = 80
        '
        'frm_home
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(976, 498)
        Me.Controls.Add(Me.SplitContainer5)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "frm_home"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "frm_home"
        CType(Me.SBXPC1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.dgvPassTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fgTZ, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.SplitContainer4.Panel1.ResumeLayout(False)
        Me.SplitContainer4.Panel2.ResumeLayout(False)
        Me.SplitContainer4.Panel2.PerformLayout()
        Me.SplitContainer4.ResumeLayout(False)
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.userDinTextBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        CType(Me.fgUngroup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        CType(Me.fgGroup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl2.ResumeLayout(False)
        Me.SplitContainer5.Panel1.ResumeLayout(False)
        Me.SplitContainer5.Panel2.ResumeLayout(False)
        Me.SplitContainer5.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer6.Panel1.ResumeLayout(False)
        Me.SplitContainer6.Panel2.ResumeLayout(False)
        Me.SplitContainer6.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.SplitContainer8.Panel1.ResumeLayout(False)
        Me.SplitContainer8.Panel2.ResumeLayout(False)
        Me.SplitContainer8.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
