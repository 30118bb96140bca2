Partial Class frm_machine
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_machine))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.btAddgroup = New System.Windows.Forms.ToolStripButton
        Me.btdeletdData = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.btAddmachine = New System.Windows.Forms.ToolStripButton
        Me.btEditmachine = New System.Windows.Forms.ToolStripButton
        Me.btDeletemachine = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.btfUSB = New System.Windows.Forms.ToolStripButton
        Me.btGetmachine = New System.Windows.Forms.ToolStripButton
        Me.btdownload = New System.Windows.Forms.ToolStripDropDownButton
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.btdownloadReccord = New System.Windows.Forms.ToolStripMenuItem
        Me.btdownloadfinger = New System.Windows.Forms.ToolStripMenuItem
        Me.btUpload = New System.Windows.Forms.ToolStripButton
        Me.btconnect = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.btdownloadRecord = New System.Windows.Forms.ToolStripMenuItem
        Me.btdownload1 = New System.Windows.Forms.ToolStripMenuItem
        Me.btupload2 = New System.Windows.Forms.ToolStripMenuItem
        Me.btUSB = New System.Windows.Forms.ToolStripMenuItem
        Me.bteditmac = New System.Windows.Forms.ToolStripMenuItem
        Me.btTimesetting = New System.Windows.Forms.ToolStripMenuItem
        Me.TreeView1 = New System.Windows.Forms.TreeView
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtconnect = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.txttype = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.txtName = New System.Windows.Forms.Label
        Me.txtdetail = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtidsub = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtmachinenum = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtNumGLog = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.txtParentName = New System.Windows.Forms.Label
        Me.txtNumFinger = New System.Windows.Forms.Label
        Me.txtText = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.txtIpaddress = New System.Windows.Forms.Label
        Me.txtNumUser = New System.Windows.Forms.Label
        Me.txtport = New System.Windows.Forms.Label
        Me.txtmacaddress = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtfriemware = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.txtState = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.txtserialnumber = New System.Windows.Forms.Label
        Me.txtsensorSN = New System.Windows.Forms.Label
        Me.TabControl2 = New System.Windows.Forms.TabControl
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.TabControl3 = New System.Windows.Forms.TabControl
        Me.TabPage9 = New System.Windows.Forms.TabPage
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.btdeleteUser = New System.Windows.Forms.Button
        Me.btdeleteAdmin = New System.Windows.Forms.Button
        Me.btclose = New System.Windows.Forms.Button
        Me.btrestart = New System.Windows.Forms.Button
        Me.btdeleteAll = New System.Windows.Forms.Button
        Me.btcleareGlog = New System.Windows.Forms.Button
        Me.ProgressBar2 = New System.Windows.Forms.ProgressBar
        Me.TabPage10 = New System.Windows.Forms.TabPage
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.btgettime = New System.Windows.Forms.Button
        Me.txtTimerm = New System.Windows.Forms.TextBox
        Me.txtdatem = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.txtTimer = New System.Windows.Forms.TextBox
        Me.txtdate = New System.Windows.Forms.TextBox
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.bttime = New System.Windows.Forms.Button
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.SplitContainer4 = New System.Windows.Forms.SplitContainer
        Me.SplitContainer5 = New System.Windows.Forms.SplitContainer
        Me.SB100BPC45 = New AxSBXPCLib.AxSBXPC
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column1 = New System.Windows.Forms.DataGridViewImageColumn
        Me.Column6 = New System.Windows.Forms.DataGridViewImageColumn
        Me.Column7 = New System.Windows.Forms.DataGridViewImageColumn
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label13 = New System.Windows.Forms.Label
        Me.SplitContainer6 = New System.Windows.Forms.SplitContainer
        Me.SplitContainer7 = New System.Windows.Forms.SplitContainer
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabControl3.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.SplitContainer4.Panel1.SuspendLayout()
        Me.SplitContainer4.Panel2.SuspendLayout()
        Me.SplitContainer4.SuspendLayout()
        Me.SplitContainer5.Panel1.SuspendLayout()
        Me.SplitContainer5.Panel2.SuspendLayout()
        Me.SplitContainer5.SuspendLayout()
        CType(Me.SB100BPC45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SplitContainer6.Panel1.SuspendLayout()
        Me.SplitContainer6.Panel2.SuspendLayout()
        Me.SplitContainer6.SuspendLayout()
        Me.SplitContainer7.Panel1.SuspendLayout()
        Me.SplitContainer7.Panel2.SuspendLayout()
        Me.SplitContainer7.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackgroundImage = CType(resources.GetObject("ToolStrip1.BackgroundImage"), System.Drawing.Image)
        Me.ToolStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btAddgroup, Me.btdeletdData, Me.ToolStripSeparator2, Me.btAddmachine, Me.btEditmachine, Me.btDeletemachine, Me.ToolStripSeparator1, Me.btfUSB, Me.btGetmachine, Me.btdownload, Me.btUpload})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip1.Size = New System.Drawing.Size(1000, 39)
        Me.ToolStrip1.TabIndex = 7
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'btAddgroup
        '
        Me.btAddgroup.Image = CType(resources.GetObject("btAddgroup.Image"), System.Drawing.Image)
        Me.btAddgroup.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btAddgroup.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btAddgroup.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btAddgroup.Name = "btAddgroup"
        Me.btAddgroup.Size = New System.Drawing.Size(81, 36)
        Me.btAddgroup.Text = "เพิ่มกลุ่ม"
        Me.btAddgroup.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btdeletdData
        '
        Me.btdeletdData.Image = CType(resources.GetObject("btdeletdData.Image"), System.Drawing.Image)
        Me.btdeletdData.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btdeletdData.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btdeletdData.Name = "btdeletdData"
        Me.btdeletdData.Size = New System.Drawing.Size(102, 36)
        Me.btdeletdData.Text = "ลบข้อมูลกลุ่ม"
        Me.btdeletdData.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btdeletdData.ToolTipText = "ลบข้อมูลกลุ่ม"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 39)
        '
        'btAddmachine
        '
        Me.btAddmachine.Image = CType(resources.GetObject("btAddmachine.Image"), System.Drawing.Image)
        Me.btAddmachine.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btAddmachine.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btAddmachine.Name = "btAddmachine"
        Me.btAddmachine.Size = New System.Drawing.Size(87, 36)
        Me.btAddmachine.Text = "เพิ่มเครื่อง"
        Me.btAddmachine.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btEditmachine
        '
        Me.btEditmachine.Image = CType(resources.GetObject("btEditmachine.Image"), System.Drawing.Image)
        Me.btEditmachine.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btEditmachine.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btEditmachine.Name = "btEditmachine"
        Me.btEditmachine.Size = New System.Drawing.Size(94, 36)
        Me.btEditmachine.Text = "แก้ไขเครื่อง"
        Me.btEditmachine.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btDeletemachine
        '
        Me.btDeletemachine.Image = CType(resources.GetObject("btDeletemachine.Image"), System.Drawing.Image)
        Me.btDeletemachine.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btDeletemachine.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btDeletemachine.Name = "btDeletemachine"
        Me.btDeletemachine.Size = New System.Drawing.Size(82, 36)
        Me.btDeletemachine.Text = "ลบเครื่อง"
        Me.btDeletemachine.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 39)
        '
        'btfUSB
        '
        Me.btfUSB.Image = CType(resources.GetObject("btfUSB.Image"), System.Drawing.Image)
        Me.btfUSB.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btfUSB.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btfUSB.Name = "btfUSB"
        Me.btfUSB.Size = New System.Drawing.Size(112, 36)
        Me.btfUSB.Text = "นำเข้าจาก USB"
        '
        'btGetmachine
        '
        Me.btGetmachine.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btGetmachine.Image = CType(resources.GetObject("btGetmachine.Image"), System.Drawing.Image)
        Me.btGetmachine.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btGetmachine.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btGetmachine.Name = "btGetmachine"
        Me.btGetmachine.Size = New System.Drawing.Size(105, 36)
        Me.btGetmachine.Text = "เชื่อมต่อเครื่อง"
        Me.btGetmachine.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btdownload
        '
        Me.btdownload.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem4, Me.btdownloadReccord, Me.btdownloadfinger})
        Me.btdownload.Image = CType(resources.GetObject("btdownload.Image"), System.Drawing.Image)
        Me.btdownload.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btdownload.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btdownload.Name = "btdownload"
        Me.btdownload.Size = New System.Drawing.Size(99, 36)
        Me.btdownload.Text = "ดาวร์โหลด"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Image = CType(resources.GetObject("ToolStripMenuItem4.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(229, 22)
        Me.ToolStripMenuItem4.Text = "ดาวร์โหลดการบันทึกเวลา (Newly)"
        '
        'btdownloadReccord
        '
        Me.btdownloadReccord.Image = CType(resources.GetObject("btdownloadReccord.Image"), System.Drawing.Image)
        Me.btdownloadReccord.Name = "btdownloadReccord"
        Me.btdownloadReccord.Size = New System.Drawing.Size(229, 22)
        Me.btdownloadReccord.Text = "ดาวร์โหลดการบันทึกเวลา (All)"
        '
        'btdownloadfinger
        '
        Me.btdownloadfinger.Image = CType(resources.GetObject("btdownloadfinger.Image"), System.Drawing.Image)
        Me.btdownloadfinger.Name = "btdownloadfinger"
        Me.btdownloadfinger.Size = New System.Drawing.Size(229, 22)
        Me.btdownloadfinger.Text = "ดาวร์โหลดลายนิ้วมือ"
        Me.btdownloadfinger.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btUpload
        '
        Me.btUpload.Image = CType(resources.GetObject("btUpload.Image"), System.Drawing.Image)
        Me.btUpload.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btUpload.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btUpload.Name = "btUpload"
        Me.btUpload.Size = New System.Drawing.Size(80, 36)
        Me.btUpload.Text = "อัพโหลด"
        Me.btUpload.ToolTipText = "อัพโหลดลายนิ้วมือ"
        '
        'btconnect
        '
        Me.btconnect.Image = CType(resources.GetObject("btconnect.Image"), System.Drawing.Image)
        Me.btconnect.Name = "btconnect"
        Me.btconnect.Size = New System.Drawing.Size(212, 22)
        Me.btconnect.Text = "เชื่อมต่อ"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Image = CType(resources.GetObject("ToolStripMenuItem5.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(212, 22)
        Me.ToolStripMenuItem5.Text = "ดาวร์โหลด ข้อมูลใหม่"
        '
        'btdownloadRecord
        '
        Me.btdownloadRecord.Image = CType(resources.GetObject("btdownloadRecord.Image"), System.Drawing.Image)
        Me.btdownloadRecord.Name = "btdownloadRecord"
        Me.btdownloadRecord.Size = New System.Drawing.Size(212, 22)
        Me.btdownloadRecord.Text = "ดาวร์โหลด การทึกเวลาทั้งหมด"
        '
        'btdownload1
        '
        Me.btdownload1.Image = CType(resources.GetObject("btdownload1.Image"), System.Drawing.Image)
        Me.btdownload1.Name = "btdownload1"
        Me.btdownload1.Size = New System.Drawing.Size(212, 22)
        Me.btdownload1.Text = "ดาวร์โหลด[ลายนิ้วมือ]"
        '
        'btupload2
        '
        Me.btupload2.Image = CType(resources.GetObject("btupload2.Image"), System.Drawing.Image)
        Me.btupload2.Name = "btupload2"
        Me.btupload2.Size = New System.Drawing.Size(212, 22)
        Me.btupload2.Text = "อัพโหลด [ลายนิ้วมือ]"
        '
        'btUSB
        '
        Me.btUSB.Image = CType(resources.GetObject("btUSB.Image"), System.Drawing.Image)
        Me.btUSB.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btUSB.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btUSB.Name = "btUSB"
        Me.btUSB.Size = New System.Drawing.Size(212, 22)
        Me.btUSB.Text = "นำเข้า USB"
        '
        'bteditmac
        '
        Me.bteditmac.Image = CType(resources.GetObject("bteditmac.Image"), System.Drawing.Image)
        Me.bteditmac.Name = "bteditmac"
        Me.bteditmac.Size = New System.Drawing.Size(212, 22)
        Me.bteditmac.Text = "แก้ไขเครื่อง"
        '
        'btTimesetting
        '
        Me.btTimesetting.Image = CType(resources.GetObject("btTimesetting.Image"), System.Drawing.Image)
        Me.btTimesetting.Name = "btTimesetting"
        Me.btTimesetting.Size = New System.Drawing.Size(212, 22)
        Me.btTimesetting.Text = "ตั้งเวลา"
        '
        'TreeView1
        '
        Me.TreeView1.BackColor = System.Drawing.Color.White
        Me.TreeView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeView1.Location = New System.Drawing.Point(0, 0)
        Me.TreeView1.Name = "TreeView1"
        Me.TreeView1.SelectedImageKey = "away.png"
        Me.TreeView1.ShowNodeToolTips = True
        Me.TreeView1.Size = New System.Drawing.Size(433, 187)
        Me.TreeView1.TabIndex = 12
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(563, 283)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(555, 257)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "ข้อมูลเครื่องบันทึกเวลา"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtconnect)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.Label32)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.txttype)
        Me.GroupBox1.Controls.Add(Me.PictureBox1)
        Me.GroupBox1.Controls.Add(Me.txtName)
        Me.GroupBox1.Controls.Add(Me.txtdetail)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.txtidsub)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.txtmachinenum)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.txtNumGLog)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.txtParentName)
        Me.GroupBox1.Controls.Add(Me.txtNumFinger)
        Me.GroupBox1.Controls.Add(Me.txtText)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.txtIpaddress)
        Me.GroupBox1.Controls.Add(Me.txtNumUser)
        Me.GroupBox1.Controls.Add(Me.txtport)
        Me.GroupBox1.Controls.Add(Me.txtmacaddress)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.txtfriemware)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.txtState)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.txtserialnumber)
        Me.GroupBox1.Controls.Add(Me.txtsensorSN)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(549, 251)
        Me.GroupBox1.TabIndex = 15
        Me.GroupBox1.TabStop = False
        '
        'txtconnect
        '
        Me.txtconnect.AutoSize = True
        Me.txtconnect.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtconnect.ForeColor = System.Drawing.Color.Blue
        Me.txtconnect.Location = New System.Drawing.Point(367, 57)
        Me.txtconnect.Name = "txtconnect"
        Me.txtconnect.Size = New System.Drawing.Size(75, 18)
        Me.txtconnect.TabIndex = 68
        Me.txtconnect.Text = "TCP/IP"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label9.Location = New System.Drawing.Point(367, 41)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(63, 13)
        Me.Label9.TabIndex = 67
        Me.Label9.Text = "การเชื่อมต่อ"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(505, 194)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 66
        Me.Button1.Text = "IP address"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(505, 168)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(159, 20)
        Me.TextBox1.TabIndex = 65
        Me.TextBox1.Visible = False
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(477, 196)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(43, 13)
        Me.Label32.TabIndex = 63
        Me.Label32.Text = "รายการ"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(476, 182)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(21, 13)
        Me.Label20.TabIndex = 62
        Me.Label20.Text = "นิ้ว"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(477, 168)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(22, 13)
        Me.Label15.TabIndex = 61
        Me.Label15.Text = "คน"
        '
        'txttype
        '
        Me.txttype.AutoSize = True
        Me.txttype.Location = New System.Drawing.Point(245, 57)
        Me.txttype.Name = "txttype"
        Me.txttype.Size = New System.Drawing.Size(24, 13)
        Me.txttype.TabIndex = 60
        Me.txttype.Text = "n/a"
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(19, 41)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(110, 110)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 58
        Me.PictureBox1.TabStop = False
        '
        'txtName
        '
        Me.txtName.AutoSize = True
        Me.txtName.Location = New System.Drawing.Point(245, 41)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(24, 13)
        Me.txtName.TabIndex = 17
        Me.txtName.Text = "n/a"
        '
        'txtdetail
        '
        Me.txtdetail.AutoSize = True
        Me.txtdetail.Location = New System.Drawing.Point(288, 119)
        Me.txtdetail.Name = "txtdetail"
        Me.txtdetail.Size = New System.Drawing.Size(72, 13)
        Me.txtdetail.TabIndex = 57
        Me.txtdetail.Text = "<ไม่พบข้อมูล>"
        Me.txtdetail.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label1.Location = New System.Drawing.Point(15, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(123, 21)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "เครื่องบันทึกเวลา"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label8.Location = New System.Drawing.Point(174, 119)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(96, 13)
        Me.Label8.TabIndex = 56
        Me.Label8.Text = "รายละเอียดเพิ่มเติม"
        Me.Label8.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label2.Location = New System.Drawing.Point(174, 41)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(21, 13)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "ชื่อ"
        '
        'txtidsub
        '
        Me.txtidsub.AutoSize = True
        Me.txtidsub.Location = New System.Drawing.Point(153, 22)
        Me.txtidsub.Name = "txtidsub"
        Me.txtidsub.Size = New System.Drawing.Size(55, 13)
        Me.txtidsub.TabIndex = 55
        Me.txtidsub.Text = "<000000>"
        Me.txtidsub.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label3.Location = New System.Drawing.Point(174, 57)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(42, 13)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "ประเภท"
        '
        'txtmachinenum
        '
        Me.txtmachinenum.AutoSize = True
        Me.txtmachinenum.Location = New System.Drawing.Point(457, 91)
        Me.txtmachinenum.Name = "txtmachinenum"
        Me.txtmachinenum.Size = New System.Drawing.Size(24, 13)
        Me.txtmachinenum.TabIndex = 54
        Me.txtmachinenum.Text = "n/a"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label4.Location = New System.Drawing.Point(174, 77)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(21, 13)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "รุ่น"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label7.Location = New System.Drawing.Point(366, 91)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(79, 13)
        Me.Label7.TabIndex = 53
        Me.Label7.Text = "หมายเลขเครื่อง"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label5.Location = New System.Drawing.Point(174, 97)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(65, 13)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "หมายเลข IP"
        '
        'txtNumGLog
        '
        Me.txtNumGLog.AutoSize = True
        Me.txtNumGLog.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.txtNumGLog.ForeColor = System.Drawing.Color.Red
        Me.txtNumGLog.Location = New System.Drawing.Point(410, 196)
        Me.txtNumGLog.Name = "txtNumGLog"
        Me.txtNumGLog.Size = New System.Drawing.Size(25, 13)
        Me.txtNumGLog.TabIndex = 52
        Me.txtNumGLog.Text = "n/a"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label6.Location = New System.Drawing.Point(366, 106)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(74, 13)
        Me.Label6.TabIndex = 16
        Me.Label6.Text = "หมายเลขพอต์"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label22.Location = New System.Drawing.Point(283, 196)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(90, 13)
        Me.Label22.TabIndex = 51
        Me.Label22.Text = "จำนวนการบันทึก"
        '
        'txtParentName
        '
        Me.txtParentName.AutoSize = True
        Me.txtParentName.Location = New System.Drawing.Point(241, 57)
        Me.txtParentName.Name = "txtParentName"
        Me.txtParentName.Size = New System.Drawing.Size(24, 13)
        Me.txtParentName.TabIndex = 18
        Me.txtParentName.Text = "n/a"
        Me.txtParentName.Visible = False
        '
        'txtNumFinger
        '
        Me.txtNumFinger.AutoSize = True
        Me.txtNumFinger.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.txtNumFinger.ForeColor = System.Drawing.Color.Red
        Me.txtNumFinger.Location = New System.Drawing.Point(410, 182)
        Me.txtNumFinger.Name = "txtNumFinger"
        Me.txtNumFinger.Size = New System.Drawing.Size(25, 13)
        Me.txtNumFinger.TabIndex = 50
        Me.txtNumFinger.Text = "n/a"
        '
        'txtText
        '
        Me.txtText.AutoSize = True
        Me.txtText.Location = New System.Drawing.Point(245, 77)
        Me.txtText.Name = "txtText"
        Me.txtText.Size = New System.Drawing.Size(24, 13)
        Me.txtText.TabIndex = 19
        Me.txtText.Text = "n/a"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label19.Location = New System.Drawing.Point(283, 182)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(55, 13)
        Me.Label19.TabIndex = 49
        Me.Label19.Text = "จำนวนนิ้ว"
        '
        'txtIpaddress
        '
        Me.txtIpaddress.AutoSize = True
        Me.txtIpaddress.Location = New System.Drawing.Point(245, 97)
        Me.txtIpaddress.Name = "txtIpaddress"
        Me.txtIpaddress.Size = New System.Drawing.Size(24, 13)
        Me.txtIpaddress.TabIndex = 20
        Me.txtIpaddress.Text = "n/a"
        '
        'txtNumUser
        '
        Me.txtNumUser.AutoSize = True
        Me.txtNumUser.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.txtNumUser.ForeColor = System.Drawing.Color.Red
        Me.txtNumUser.Location = New System.Drawing.Point(410, 168)
        Me.txtNumUser.Name = "txtNumUser"
        Me.txtNumUser.Size = New System.Drawing.Size(25, 13)
        Me.txtNumUser.TabIndex = 48
        Me.txtNumUser.Text = "n/a"
        '
        'txtport
        '
        Me.txtport.AutoSize = True
        Me.txtport.Location = New System.Drawing.Point(457, 106)
        Me.txtport.Name = "txtport"
        Me.txtport.Size = New System.Drawing.Size(24, 13)
        Me.txtport.TabIndex = 21
        Me.txtport.Text = "n/a"
        '
        'txtmacaddress
        '
        Me.txtmacaddress.AutoSize = True
        Me.txtmacaddress.ForeColor = System.Drawing.Color.Blue
        Me.txtmacaddress.Location = New System.Drawing.Point(410, 154)
        Me.txtmacaddress.Name = "txtmacaddress"
        Me.txtmacaddress.Size = New System.Drawing.Size(24, 13)
        Me.txtmacaddress.TabIndex = 47
        Me.txtmacaddress.Text = "n/a"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label12.Location = New System.Drawing.Point(25, 154)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(39, 13)
        Me.Label12.TabIndex = 37
        Me.Label12.Text = "สถานะ"
        '
        'txtfriemware
        '
        Me.txtfriemware.AutoSize = True
        Me.txtfriemware.ForeColor = System.Drawing.Color.Blue
        Me.txtfriemware.Location = New System.Drawing.Point(117, 192)
        Me.txtfriemware.Name = "txtfriemware"
        Me.txtfriemware.Size = New System.Drawing.Size(24, 13)
        Me.txtfriemware.TabIndex = 46
        Me.txtfriemware.Text = "n/a"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label11.Location = New System.Drawing.Point(25, 165)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(72, 13)
        Me.Label11.TabIndex = 38
        Me.Label11.Text = "Device Serial"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label16.Location = New System.Drawing.Point(284, 168)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(62, 13)
        Me.Label16.TabIndex = 45
        Me.Label16.Text = "จำนวนผู้ใช้"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label10.Location = New System.Drawing.Point(25, 179)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(73, 13)
        Me.Label10.TabIndex = 39
        Me.Label10.Text = "Sensor Serial"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label17.Location = New System.Drawing.Point(283, 154)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(72, 13)
        Me.Label17.TabIndex = 44
        Me.Label17.Text = "Mac address"
        '
        'txtState
        '
        Me.txtState.AutoSize = True
        Me.txtState.ForeColor = System.Drawing.Color.Blue
        Me.txtState.Location = New System.Drawing.Point(117, 154)
        Me.txtState.Name = "txtState"
        Me.txtState.Size = New System.Drawing.Size(24, 13)
        Me.txtState.TabIndex = 40
        Me.txtState.Text = "n/a"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label18.Location = New System.Drawing.Point(25, 192)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(55, 13)
        Me.Label18.TabIndex = 43
        Me.Label18.Text = "Firmware"
        '
        'txtserialnumber
        '
        Me.txtserialnumber.AutoSize = True
        Me.txtserialnumber.ForeColor = System.Drawing.Color.Blue
        Me.txtserialnumber.Location = New System.Drawing.Point(117, 165)
        Me.txtserialnumber.Name = "txtserialnumber"
        Me.txtserialnumber.Size = New System.Drawing.Size(24, 13)
        Me.txtserialnumber.TabIndex = 41
        Me.txtserialnumber.Text = "n/a"
        '
        'txtsensorSN
        '
        Me.txtsensorSN.AutoSize = True
        Me.txtsensorSN.ForeColor = System.Drawing.Color.Blue
        Me.txtsensorSN.Location = New System.Drawing.Point(117, 179)
        Me.txtsensorSN.Name = "txtsensorSN"
        Me.txtsensorSN.Size = New System.Drawing.Size(24, 13)
        Me.txtsensorSN.TabIndex = 42
        Me.txtsensorSN.Text = "n/a"
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage3)
        Me.TabControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl2.Location = New System.Drawing.Point(0, 0)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(237, 254)
        Me.TabControl2.TabIndex = 0
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.ListBox1)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(229, 228)
        Me.TabPage3.TabIndex = 1
        Me.TabPage3.Text = "สถานะการทำงานของเครื่องบันทึกเวลา"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'ListBox1
        '
        Me.ListBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(3, 3)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(223, 221)
        Me.ListBox1.TabIndex = 3
        '
        'TabControl3
        '
        Me.TabControl3.Controls.Add(Me.TabPage9)
        Me.TabControl3.Controls.Add(Me.TabPage10)
        Me.TabControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl3.Location = New System.Drawing.Point(0, 0)
        Me.TabControl3.Multiline = True
        Me.TabControl3.Name = "TabControl3"
        Me.TabControl3.SelectedIndex = 0
        Me.TabControl3.Size = New System.Drawing.Size(322, 254)
        Me.TabControl3.TabIndex = 1
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.GroupBox7)
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(314, 228)
        Me.TabPage9.TabIndex = 6
        Me.TabPage9.Text = "ฟังก์ชั่นพิเศษ"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.GroupBox2)
        Me.GroupBox7.Controls.Add(Me.ProgressBar2)
        Me.GroupBox7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox7.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(308, 222)
        Me.GroupBox7.TabIndex = 1
        Me.GroupBox7.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btdeleteUser)
        Me.GroupBox2.Controls.Add(Me.btdeleteAdmin)
        Me.GroupBox2.Controls.Add(Me.btclose)
        Me.GroupBox2.Controls.Add(Me.btrestart)
        Me.GroupBox2.Controls.Add(Me.btdeleteAll)
        Me.GroupBox2.Controls.Add(Me.btcleareGlog)
        Me.GroupBox2.Location = New System.Drawing.Point(19, 30)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(295, 138)
        Me.GroupBox2.TabIndex = 11
        Me.GroupBox2.TabStop = False
        '
        'btdeleteUser
        '
        Me.btdeleteUser.Location = New System.Drawing.Point(14, 77)
        Me.btdeleteUser.Name = "btdeleteUser"
        Me.btdeleteUser.Size = New System.Drawing.Size(113, 25)
        Me.btdeleteUser.TabIndex = 16
        Me.btdeleteUser.Text = "ลบผู้ใช้"
        Me.btdeleteUser.UseVisualStyleBackColor = True
        '
        'btdeleteAdmin
        '
        Me.btdeleteAdmin.Location = New System.Drawing.Point(14, 50)
        Me.btdeleteAdmin.Name = "btdeleteAdmin"
        Me.btdeleteAdmin.Size = New System.Drawing.Size(113, 25)
        Me.btdeleteAdmin.TabIndex = 13
        Me.btdeleteAdmin.Text = "ลบสิทธิ์ผู้ดูแลทั้งหมด"
        Me.btdeleteAdmin.UseVisualStyleBackColor = True
        '
        'btclose
        '
        Me.btclose.Location = New System.Drawing.Point(14, 19)
        Me.btclose.Name = "btclose"
        Me.btclose.Size = New System.Drawing.Size(113, 25)
        Me.btclose.TabIndex = 11
        Me.btclose.Text = "ปิดเครื่อง"
        Me.btclose.UseVisualStyleBackColor = True
        '
        'btrestart
        '
        Me.btrestart.Location = New System.Drawing.Point(133, 20)
        Me.btrestart.Name = "btrestart"
        Me.btrestart.Size = New System.Drawing.Size(134, 25)
        Me.btrestart.TabIndex = 10
        Me.btrestart.Text = "รีสตาร์ทเครื่อง"
        Me.btrestart.UseVisualStyleBackColor = True
        '
        'btdeleteAll
        '
        Me.btdeleteAll.ForeColor = System.Drawing.Color.Red
        Me.btdeleteAll.Location = New System.Drawing.Point(133, 78)
        Me.btdeleteAll.Name = "btdeleteAll"
        Me.btdeleteAll.Size = New System.Drawing.Size(134, 25)
        Me.btdeleteAll.TabIndex = 15
        Me.btdeleteAll.Text = "ลบ Log, ลายนิ้วมือ,ชื่อ,ทั้งหมด"
        Me.btdeleteAll.UseVisualStyleBackColor = True
        '
        'btcleareGlog
        '
        Me.btcleareGlog.Location = New System.Drawing.Point(133, 49)
        Me.btcleareGlog.Name = "btcleareGlog"
        Me.btcleareGlog.Size = New System.Drawing.Size(134, 25)
        Me.btcleareGlog.TabIndex = 14
        Me.btcleareGlog.Text = "ลบการบันทึกเวลา"
        Me.btcleareGlog.UseVisualStyleBackColor = True
        '
        'ProgressBar2
        '
        Me.ProgressBar2.BackColor = System.Drawing.Color.Red
        Me.ProgressBar2.ForeColor = System.Drawing.Color.Red
        Me.ProgressBar2.Location = New System.Drawing.Point(19, 16)
        Me.ProgressBar2.Name = "ProgressBar2"
        Me.ProgressBar2.Size = New System.Drawing.Size(295, 10)
        Me.ProgressBar2.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        Me.ProgressBar2.TabIndex = 10
        Me.ProgressBar2.Visible = False
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.GroupBox8)
        Me.TabPage10.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage10.Size = New System.Drawing.Size(314, 228)
        Me.TabPage10.TabIndex = 7
        Me.TabPage10.Text = "ตั้งเวลาคอมฯ กับเครื่องบันทึกเวลา"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.btgettime)
        Me.GroupBox8.Controls.Add(Me.txtTimerm)
        Me.GroupBox8.Controls.Add(Me.txtdatem)
        Me.GroupBox8.Controls.Add(Me.Label31)
        Me.GroupBox8.Controls.Add(Me.Label30)
        Me.GroupBox8.Controls.Add(Me.txtTimer)
        Me.GroupBox8.Controls.Add(Me.txtdate)
        Me.GroupBox8.Controls.Add(Me.ProgressBar1)
        Me.GroupBox8.Controls.Add(Me.bttime)
        Me.GroupBox8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox8.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(308, 222)
        Me.GroupBox8.TabIndex = 1
        Me.GroupBox8.TabStop = False
        '
        'btgettime
        '
        Me.btgettime.Location = New System.Drawing.Point(20, 120)
        Me.btgettime.Name = "btgettime"
        Me.btgettime.Size = New System.Drawing.Size(141, 31)
        Me.btgettime.TabIndex = 10
        Me.btgettime.Text = "ดูเวลาเครื่องบันทึกเวลา"
        Me.btgettime.UseVisualStyleBackColor = True
        '
        'txtTimerm
        '
        Me.txtTimerm.BackColor = System.Drawing.Color.White
        Me.txtTimerm.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.txtTimerm.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtTimerm.Location = New System.Drawing.Point(163, 37)
        Me.txtTimerm.Name = "txtTimerm"
        Me.txtTimerm.ReadOnly = True
        Me.txtTimerm.Size = New System.Drawing.Size(104, 23)
        Me.txtTimerm.TabIndex = 9
        '
        'txtdatem
        '
        Me.txtdatem.BackColor = System.Drawing.Color.White
        Me.txtdatem.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.txtdatem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtdatem.Location = New System.Drawing.Point(17, 37)
        Me.txtdatem.Name = "txtdatem"
        Me.txtdatem.ReadOnly = True
        Me.txtdatem.Size = New System.Drawing.Size(144, 23)
        Me.txtdatem.TabIndex = 8
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label31.Location = New System.Drawing.Point(15, 16)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(129, 17)
        Me.Label31.TabIndex = 7
        Me.Label31.Text = "เวลาที่เครื่องบันทึกเวลา"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label30.Location = New System.Drawing.Point(16, 66)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(137, 17)
        Me.Label30.TabIndex = 6
        Me.Label30.Text = "เวลาที่เครื่องคอมพิวเตอร์"
        '
        'txtTimer
        '
        Me.txtTimer.BackColor = System.Drawing.Color.White
        Me.txtTimer.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.txtTimer.ForeColor = System.Drawing.Color.Blue
        Me.txtTimer.Location = New System.Drawing.Point(165, 88)
        Me.txtTimer.Name = "txtTimer"
        Me.txtTimer.ReadOnly = True
        Me.txtTimer.Size = New System.Drawing.Size(104, 23)
        Me.txtTimer.TabIndex = 5
        '
        'txtdate
        '
        Me.txtdate.BackColor = System.Drawing.Color.White
        Me.txtdate.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.txtdate.ForeColor = System.Drawing.Color.Blue
        Me.txtdate.Location = New System.Drawing.Point(19, 88)
        Me.txtdate.Name = "txtdate"
        Me.txtdate.ReadOnly = True
        Me.txtdate.Size = New System.Drawing.Size(144, 23)
        Me.txtdate.TabIndex = 4
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(20, 157)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(261, 12)
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        Me.ProgressBar1.TabIndex = 3
        Me.ProgressBar1.Visible = False
        '
        'bttime
        '
        Me.bttime.ForeColor = System.Drawing.Color.Blue
        Me.bttime.Location = New System.Drawing.Point(163, 120)
        Me.bttime.Name = "bttime"
        Me.bttime.Size = New System.Drawing.Size(136, 31)
        Me.bttime.TabIndex = 0
        Me.bttime.Text = "ตั้งเวลาให้ตรงกับคอมฯ"
        Me.bttime.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'SplitContainer4
        '
        Me.SplitContainer4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer4.Location = New System.Drawing.Point(0, 39)
        Me.SplitContainer4.Name = "SplitContainer4"
        '
        'SplitContainer4.Panel1
        '
        Me.SplitContainer4.Panel1.Controls.Add(Me.SplitContainer5)
        '
        'SplitContainer4.Panel2
        '
        Me.SplitContainer4.Panel2.Controls.Add(Me.SplitContainer6)
        Me.SplitContainer4.Size = New System.Drawing.Size(1000, 541)
        Me.SplitContainer4.SplitterDistance = 433
        Me.SplitContainer4.TabIndex = 15
        '
        'SplitContainer5
        '
        Me.SplitContainer5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer5.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer5.Name = "SplitContainer5"
        Me.SplitContainer5.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer5.Panel1
        '
        Me.SplitContainer5.Panel1.Controls.Add(Me.SB100BPC45)
        Me.SplitContainer5.Panel1.Controls.Add(Me.TreeView1)
        '
        'SplitContainer5.Panel2
        '
        Me.SplitContainer5.Panel2.Controls.Add(Me.DataGridView1)
        Me.SplitContainer5.Panel2.Controls.Add(Me.Panel1)
        Me.SplitContainer5.Size = New System.Drawing.Size(433, 541)
        Me.SplitContainer5.SplitterDistance = 187
        Me.SplitContainer5.TabIndex = 0
        '
        'SB100BPC45
        '
        Me.SB100BPC45.Enabled = True
        Me.SB100BPC45.Location = New System.Drawing.Point(186, 131)
        Me.SB100BPC45.Name = "SB100BPC45"
        Me.SB100BPC45.OcxState = CType(resources.GetObject("SB100BPC45.OcxState"), System.Windows.Forms.AxHost.State)
        Me.SB100BPC45.Size = New System.Drawing.Size(87, 45)
        Me.SB100BPC45.TabIndex = 69
        Me.SB100BPC45.Visible = False
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeColumns = False
        Me.DataGridView1.AllowUserToResizeRows = False
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(250, Byte), Integer))
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.DodgerBlue
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(253, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Blue
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column1, Me.Column6, Me.Column7})
        Me.DataGridView1.Cursor = System.Windows.Forms.Cursors.Arrow
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(247, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.GridColor = System.Drawing.Color.White
        Me.DataGridView1.Location = New System.Drawing.Point(0, 35)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(433, 315)
        Me.DataGridView1.TabIndex = 58
        '
        'Column2
        '
        Me.Column2.HeaderText = "รหัสที่เครื่อง"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Width = 120
        '
        'Column3
        '
        Me.Column3.HeaderText = "ชื่อ-นามสกุล"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Width = 180
        '
        'Column4
        '
        Me.Column4.HeaderText = "สิทธิ์"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.Width = 80
        '
        'Column5
        '
        Me.Column5.HeaderText = "แผนก"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        '
        'Column1
        '
        Me.Column1.HeaderText = "Finger"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Column1.Width = 60
        '
        'Column6
        '
        Me.Column6.HeaderText = "PW"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        Me.Column6.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Column6.Width = 30
        '
        'Column7
        '
        Me.Column7.HeaderText = "Card "
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        Me.Column7.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Column7.Width = 40
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(433, 35)
        Me.Panel1.TabIndex = 0
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label13.Location = New System.Drawing.Point(3, 13)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(156, 19)
        Me.Label13.TabIndex = 10
        Me.Label13.Text = "Employee on Machine"
        '
        'SplitContainer6
        '
        Me.SplitContainer6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer6.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer6.Name = "SplitContainer6"
        Me.SplitContainer6.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer6.Panel1
        '
        Me.SplitContainer6.Panel1.Controls.Add(Me.TabControl1)
        '
        'SplitContainer6.Panel2
        '
        Me.SplitContainer6.Panel2.Controls.Add(Me.SplitContainer7)
        Me.SplitContainer6.Size = New System.Drawing.Size(563, 541)
        Me.SplitContainer6.SplitterDistance = 283
        Me.SplitContainer6.TabIndex = 0
        '
        'SplitContainer7
        '
        Me.SplitContainer7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer7.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer7.Name = "SplitContainer7"
        '
        'SplitContainer7.Panel1
        '
        Me.SplitContainer7.Panel1.Controls.Add(Me.TabControl3)
        '
        'SplitContainer7.Panel2
        '
        Me.SplitContainer7.Panel2.Controls.Add(Me.TabControl2)
        Me.SplitContainer7.Size = New System.Drawing.Size(563, 254)
        Me.SplitContainer7.SplitterDistance = 322
        Me.SplitContainer7.TabIndex = 0
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem2.Text = "ส่งออกข้อมูล"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem1.Text = "แสดงรายละเอียด"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem3.Text = "ส่งออกขั้นสูง"
        '
        'frm_machine
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1000, 580)
        Me.Controls.Add(Me.SplitContainer4)
        Me.Controls.Add(Me.ToolStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frm_machine"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabControl3.ResumeLayout(False)
        Me.TabPage9.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.TabPage10.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.SplitContainer4.Panel1.ResumeLayout(False)
        Me.SplitContainer4.Panel2.ResumeLayout(False)
        Me.SplitContainer4.ResumeLayout(False)
        Me.SplitContainer5.Panel1.ResumeLayout(False)
        Me.SplitContainer5.Panel2.ResumeLayout(False)
        Me.SplitContainer5.ResumeLayout(False)
        CType(Me.SB100BPC45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.SplitContainer6.Panel1.ResumeLayout(False)
        Me.SplitContainer6.Panel2.ResumeLayout(False)
        Me.SplitContainer6.ResumeLayout(False)
        Me.SplitContainer7.Panel1.ResumeLayout(False)
        Me.SplitContainer7.Panel2.ResumeLayout(False)
        Me.SplitContainer7.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
