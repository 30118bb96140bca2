Imports System.ComponentModel
Partial Class frm_Table
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Table))
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle50 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton
        Me.btadd = New System.Windows.Forms.ToolStripButton
        Me.btedit = New System.Windows.Forms.ToolStripButton
        Me.btdelete = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.btaddTable = New System.Windows.Forms.ToolStripButton
        Me.btallShift = New System.Windows.Forms.ToolStripButton
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.iddp1 = New System.Windows.Forms.Label
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.listAuthors = New System.Windows.Forms.ListView
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.btedistcontip = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Tab3 = New System.Windows.Forms.TabControl
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.bTcancel1 = New System.Windows.Forms.Button
        Me.bTok1 = New System.Windows.Forms.Button
        Me.T1 = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.afterTimeStop1 = New System.Windows.Forms.TextBox
        Me.afterTimeStart1 = New System.Windows.Forms.TextBox
        Me.afterNoMust1 = New System.Windows.Forms.RadioButton
        Me.afterMust1 = New System.Windows.Forms.RadioButton
        Me.aftertxtstop1 = New System.Windows.Forms.Label
        Me.aftertxtstart1 = New System.Windows.Forms.Label
        Me.afterOTcheck1 = New System.Windows.Forms.CheckBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.beforTimeStop1 = New System.Windows.Forms.TextBox
        Me.beforTimeStart1 = New System.Windows.Forms.TextBox
        Me.beforNoMust1 = New System.Windows.Forms.RadioButton
        Me.beforMust1 = New System.Windows.Forms.RadioButton
        Me.befortxtstop1 = New System.Windows.Forms.Label
        Me.befortxtstart1 = New System.Windows.Forms.Label
        Me.beforOTcheck1 = New System.Windows.Forms.CheckBox
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.T2 = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.bTcancel2 = New System.Windows.Forms.Button
        Me.bTok2 = New System.Windows.Forms.Button
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.afterTimeStop2 = New System.Windows.Forms.TextBox
        Me.afterTimeStart2 = New System.Windows.Forms.TextBox
        Me.afterNoMust2 = New System.Windows.Forms.RadioButton
        Me.afterMust2 = New System.Windows.Forms.RadioButton
        Me.aftertxtstop2 = New System.Windows.Forms.Label
        Me.aftertxtstart2 = New System.Windows.Forms.Label
        Me.afterOTcheck2 = New System.Windows.Forms.CheckBox
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.beforTimeStop2 = New System.Windows.Forms.TextBox
        Me.beforTimeStart2 = New System.Windows.Forms.TextBox
        Me.beforNoMust2 = New System.Windows.Forms.RadioButton
        Me.beforMust2 = New System.Windows.Forms.RadioButton
        Me.befortxtstop2 = New System.Windows.Forms.Label
        Me.befortxtstart2 = New System.Windows.Forms.Label
        Me.beforOTcheck2 = New System.Windows.Forms.CheckBox
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.T3 = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.bTcancel3 = New System.Windows.Forms.Button
        Me.bTok3 = New System.Windows.Forms.Button
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.afterTimeStop3 = New System.Windows.Forms.TextBox
        Me.afterTimeStart3 = New System.Windows.Forms.TextBox
        Me.afterNoMust3 = New System.Windows.Forms.RadioButton
        Me.afterMust3 = New System.Windows.Forms.RadioButton
        Me.aftertxtstop3 = New System.Windows.Forms.Label
        Me.aftertxtstart3 = New System.Windows.Forms.Label
        Me.afterOTcheck3 = New System.Windows.Forms.CheckBox
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.beforTimeStop3 = New System.Windows.Forms.TextBox
        Me.beforTimeStart3 = New System.Windows.Forms.TextBox
        Me.beforNoMust3 = New System.Windows.Forms.RadioButton
        Me.beforMust3 = New System.Windows.Forms.RadioButton
        Me.befortxtstop3 = New System.Windows.Forms.Label
        Me.befortxtstart3 = New System.Windows.Forms.Label
        Me.beforOTcheck3 = New System.Windows.Forms.CheckBox
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.T4 = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.bTcancel4 = New System.Windows.Forms.Button
        Me.bTok4 = New System.Windows.Forms.Button
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.afterTimeStop4 = New System.Windows.Forms.TextBox
        Me.afterTimeStart4 = New System.Windows.Forms.TextBox
        Me.afterNoMust4 = New System.Windows.Forms.RadioButton
        Me.afterMust4 = New System.Windows.Forms.RadioButton
        Me.aftertxtstop4 = New System.Windows.Forms.Label
        Me.aftertxtstart4 = New System.Windows.Forms.Label
        Me.afterOTcheck4 = New System.Windows.Forms.CheckBox
        Me.GroupBox16 = New System.Windows.Forms.GroupBox
        Me.beforTimeStop4 = New System.Windows.Forms.TextBox
        Me.beforTimeStart4 = New System.Windows.Forms.TextBox
        Me.beforNoMust4 = New System.Windows.Forms.RadioButton
        Me.beforMust4 = New System.Windows.Forms.RadioButton
        Me.befortxtstop4 = New System.Windows.Forms.Label
        Me.befortxtstart4 = New System.Windows.Forms.Label
        Me.beforOTcheck4 = New System.Windows.Forms.CheckBox
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.T5 = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.bTcancel5 = New System.Windows.Forms.Button
        Me.bTok5 = New System.Windows.Forms.Button
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.afterTimeStop5 = New System.Windows.Forms.TextBox
        Me.afterTimeStart5 = New System.Windows.Forms.TextBox
        Me.afterNoMust5 = New System.Windows.Forms.RadioButton
        Me.afterMust5 = New System.Windows.Forms.RadioButton
        Me.aftertxtstop5 = New System.Windows.Forms.Label
        Me.aftertxtstart5 = New System.Windows.Forms.Label
        Me.afterOTcheck5 = New System.Windows.Forms.CheckBox
        Me.GroupBox18 = New System.Windows.Forms.GroupBox
        Me.beforTimeStop5 = New System.Windows.Forms.TextBox
        Me.beforTimeStart5 = New System.Windows.Forms.TextBox
        Me.beforNoMust5 = New System.Windows.Forms.RadioButton
        Me.beforMust5 = New System.Windows.Forms.RadioButton
        Me.befortxtstop5 = New System.Windows.Forms.Label
        Me.befortxtstart5 = New System.Windows.Forms.Label
        Me.beforOTcheck5 = New System.Windows.Forms.CheckBox
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.GroupBox17 = New System.Windows.Forms.GroupBox
        Me.T6 = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.bTcancel6 = New System.Windows.Forms.Button
        Me.bTok6 = New System.Windows.Forms.Button
        Me.GroupBox19 = New System.Windows.Forms.GroupBox
        Me.afterTimeStop6 = New System.Windows.Forms.TextBox
        Me.afterTimeStart6 = New System.Windows.Forms.TextBox
        Me.afterNoMust6 = New System.Windows.Forms.RadioButton
        Me.afterMust6 = New System.Windows.Forms.RadioButton
        Me.aftertxtstop6 = New System.Windows.Forms.Label
        Me.aftertxtstart6 = New System.Windows.Forms.Label
        Me.afterOTcheck6 = New System.Windows.Forms.CheckBox
        Me.GroupBox20 = New System.Windows.Forms.GroupBox
        Me.beforTimeStop6 = New System.Windows.Forms.TextBox
        Me.beforTimeStart6 = New System.Windows.Forms.TextBox
        Me.beforNoMust6 = New System.Windows.Forms.RadioButton
        Me.beforMust6 = New System.Windows.Forms.RadioButton
        Me.befortxtstop6 = New System.Windows.Forms.Label
        Me.befortxtstart6 = New System.Windows.Forms.Label
        Me.beforOTcheck6 = New System.Windows.Forms.CheckBox
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.GroupBox21 = New System.Windows.Forms.GroupBox
        Me.afterTimeStop7 = New System.Windows.Forms.TextBox
        Me.afterTimeStart7 = New System.Windows.Forms.TextBox
        Me.afterNoMust7 = New System.Windows.Forms.RadioButton
        Me.afterMust7 = New System.Windows.Forms.RadioButton
        Me.aftertxtstop7 = New System.Windows.Forms.Label
        Me.aftertxtstart7 = New System.Windows.Forms.Label
        Me.afterOTcheck7 = New System.Windows.Forms.CheckBox
        Me.GroupBox22 = New System.Windows.Forms.GroupBox
        Me.beforTimeStop7 = New System.Windows.Forms.TextBox
        Me.beforTimeStart7 = New System.Windows.Forms.TextBox
        Me.beforNoMust7 = New System.Windows.Forms.RadioButton
        Me.beforMust7 = New System.Windows.Forms.RadioButton
        Me.befortxtstop7 = New System.Windows.Forms.Label
        Me.befortxtstart7 = New System.Windows.Forms.Label
        Me.beforOTcheck7 = New System.Windows.Forms.CheckBox
        Me.GroupBox23 = New System.Windows.Forms.GroupBox
        Me.T7 = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.bTcancel7 = New System.Windows.Forms.Button
        Me.bTok7 = New System.Windows.Forms.Button
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.DataGridView3 = New System.Windows.Forms.DataGridView
        Me.imagesLarge = New System.Windows.Forms.ImageList(Me.components)
        Me.ToolStrip2.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Tab3.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.T1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.T2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        CType(Me.T3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        CType(Me.T4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        CType(Me.T5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        CType(Me.T6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        CType(Me.T7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolStrip2
        '
        Me.ToolStrip2.BackgroundImage = CType(resources.GetObject("ToolStrip2.BackgroundImage"), System.Drawing.Image)
        Me.ToolStrip2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripButton3, Me.ToolStripSeparator2, Me.ToolStripButton4, Me.ToolStripButton5})
        Me.ToolStrip2.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip2.Size = New System.Drawing.Size(812, 39)
        Me.ToolStrip2.TabIndex = 27
        Me.ToolStrip2.Text = "ToolStrip2"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(95, 36)
        Me.ToolStripButton1.Text = "เพิ่มกะใหม่"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(83, 36)
        Me.ToolStripButton2.Text = "แก้ไขกะ"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(60, 36)
        Me.ToolStripButton3.Text = "ลบกะ"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 39)
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(139, 36)
        Me.ToolStripButton4.Text = "เพิ่มตารางการทำงาน"
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.Image = CType(resources.GetObject("ToolStripButton5.Image"), System.Drawing.Image)
        Me.ToolStripButton5.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(124, 36)
        Me.ToolStripButton5.Text = "ลบตารางการทำงาน"
        '
        'btadd
        '
        Me.btadd.Image = CType(resources.GetObject("btadd.Image"), System.Drawing.Image)
        Me.btadd.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btadd.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btadd.Name = "btadd"
        Me.btadd.Size = New System.Drawing.Size(80, 36)
        Me.btadd.Text = "เพิ่มใหม่"
        '
        'btedit
        '
        Me.btedit.Image = CType(resources.GetObject("btedit.Image"), System.Drawing.Image)
        Me.btedit.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btedit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btedit.Name = "btedit"
        Me.btedit.Size = New System.Drawing.Size(70, 36)
        Me.btedit.Text = "แก้ไข"
        '
        'btdelete
        '
        Me.btdelete.Image = CType(resources.GetObject("btdelete.Image"), System.Drawing.Image)
        Me.btdelete.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btdelete.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btdelete.Name = "btdelete"
        Me.btdelete.Size = New System.Drawing.Size(62, 36)
        Me.btdelete.Text = "ลบทิ้ง"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 39)
        '
        'btaddTable
        '
        Me.btaddTable.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btaddTable.ForeColor = System.Drawing.Color.DodgerBlue
        Me.btaddTable.Image = CType(resources.GetObject("btaddTable.Image"), System.Drawing.Image)
        Me.btaddTable.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btaddTable.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btaddTable.Name = "btaddTable"
        Me.btaddTable.Size = New System.Drawing.Size(152, 36)
        Me.btaddTable.Text = "เพิ่มตารางการทำงาน"
        '
        'btallShift
        '
        Me.btallShift.Image = CType(resources.GetObject("btallShift.Image"), System.Drawing.Image)
        Me.btallShift.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btallShift.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btallShift.Name = "btallShift"
        Me.btallShift.Size = New System.Drawing.Size(97, 36)
        Me.btallShift.Text = "ลบตารางเวลา"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 39)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.iddp1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TabControl1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.GroupBox1)
        Me.SplitContainer1.Size = New System.Drawing.Size(812, 516)
        Me.SplitContainer1.SplitterDistance = 248
        Me.SplitContainer1.TabIndex = 28
        '
        'iddp1
        '
        Me.iddp1.AutoSize = True
        Me.iddp1.Location = New System.Drawing.Point(448, 35)
        Me.iddp1.Name = "iddp1"
        Me.iddp1.Size = New System.Drawing.Size(31, 13)
        Me.iddp1.TabIndex = 3
        Me.iddp1.Text = "9999"
        Me.iddp1.Visible = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(812, 248)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.listAuthors)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(804, 222)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "เวรการทำงาน (ทำงานเป็นกะ)"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'listAuthors
        '
        Me.listAuthors.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.listAuthors.ContextMenuStrip = Me.ContextMenuStrip1
        Me.listAuthors.Dock = System.Windows.Forms.DockStyle.Fill
        Me.listAuthors.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.listAuthors.ForeColor = System.Drawing.Color.Blue
        Me.listAuthors.Location = New System.Drawing.Point(3, 3)
        Me.listAuthors.Name = "listAuthors"
        Me.listAuthors.ShowItemToolTips = True
        Me.listAuthors.Size = New System.Drawing.Size(798, 216)
        Me.listAuthors.TabIndex = 3
        Me.listAuthors.UseCompatibleStateImageBehavior = False
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btedistcontip, Me.ToolStripMenuItem3, Me.ToolStripMenuItem1, Me.ToolStripMenuItem2, Me.ToolStripMenuItem4})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(177, 114)
        '
        'btedistcontip
        '
        Me.btedistcontip.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btedistcontip.Image = CType(resources.GetObject("btedistcontip.Image"), System.Drawing.Image)
        Me.btedistcontip.Name = "btedistcontip"
        Me.btedistcontip.Size = New System.Drawing.Size(176, 22)
        Me.btedistcontip.Text = "แก้ไขชื่อกะ"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStripMenuItem3.Image = CType(resources.GetObject("ToolStripMenuItem3.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(176, 22)
        Me.ToolStripMenuItem3.Text = "ลบกะนี้"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.ToolStripMenuItem1.Image = CType(resources.GetObject("ToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(176, 22)
        Me.ToolStripMenuItem1.Text = "แสดงภาพใหญ่"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.ToolStripMenuItem2.Image = CType(resources.GetObject("ToolStripMenuItem2.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(176, 22)
        Me.ToolStripMenuItem2.Text = "แสดงแบบรายละเอียด"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem6, Me.ToolStripMenuItem7, Me.ToolStripMenuItem5, Me.ToolStripMenuItem8, Me.ToolStripMenuItem9, Me.ToolStripMenuItem10})
        Me.ToolStripMenuItem4.Image = CType(resources.GetObject("ToolStripMenuItem4.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(176, 22)
        Me.ToolStripMenuItem4.Text = "เปลี่ยนรูป"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Image = CType(resources.GetObject("ToolStripMenuItem6.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(206, 22)
        Me.ToolStripMenuItem6.Text = "พนักงานแม่บ้าน"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(206, 22)
        Me.ToolStripMenuItem7.Text = "Massenger"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Image = CType(resources.GetObject("ToolStripMenuItem5.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(206, 22)
        Me.ToolStripMenuItem5.Text = "พนักงานทั่วไป"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(206, 22)
        Me.ToolStripMenuItem8.Text = "พนักงานรักษาความปลอดภัย"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Image = CType(resources.GetObject("ToolStripMenuItem9.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(206, 22)
        Me.ToolStripMenuItem9.Text = "ช่างทั่วไป"
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(206, 22)
        Me.ToolStripMenuItem10.Text = "หัวหน้าแผนก"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Tab3)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(812, 264)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        '
        'Tab3
        '
        Me.Tab3.Controls.Add(Me.TabPage3)
        Me.Tab3.Controls.Add(Me.TabPage1)
        Me.Tab3.Controls.Add(Me.TabPage4)
        Me.Tab3.Controls.Add(Me.TabPage5)
        Me.Tab3.Controls.Add(Me.TabPage6)
        Me.Tab3.Controls.Add(Me.TabPage7)
        Me.Tab3.Controls.Add(Me.TabPage8)
        Me.Tab3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Tab3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tab3.Location = New System.Drawing.Point(3, 16)
        Me.Tab3.Name = "Tab3"
        Me.Tab3.SelectedIndex = 0
        Me.Tab3.Size = New System.Drawing.Size(806, 245)
        Me.Tab3.TabIndex = 2
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.TabPage3.Controls.Add(Me.GroupBox2)
        Me.TabPage3.Controls.Add(Me.GroupBox3)
        Me.TabPage3.Controls.Add(Me.GroupBox5)
        Me.TabPage3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(798, 216)
        Me.TabPage3.TabIndex = 4
        Me.TabPage3.Text = "วันจันทร์  (ทำงานปกติ)"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.bTcancel1)
        Me.GroupBox2.Controls.Add(Me.bTok1)
        Me.GroupBox2.Controls.Add(Me.T1)
        Me.GroupBox2.Location = New System.Drawing.Point(222, 14)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(264, 142)
        Me.GroupBox2.TabIndex = 15
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "ช่วงเวลาทำงาน"
        '
        'bTcancel1
        '
        Me.bTcancel1.Location = New System.Drawing.Point(88, 142)
        Me.bTcancel1.Name = "bTcancel1"
        Me.bTcancel1.Size = New System.Drawing.Size(75, 23)
        Me.bTcancel1.TabIndex = 6
        Me.bTcancel1.Text = "ยกเลิก"
        Me.bTcancel1.UseVisualStyleBackColor = True
        '
        'bTok1
        '
        Me.bTok1.Location = New System.Drawing.Point(7, 142)
        Me.bTok1.Name = "bTok1"
        Me.bTok1.Size = New System.Drawing.Size(75, 23)
        Me.bTok1.TabIndex = 5
        Me.bTok1.Text = "เพิ่มเวลา"
        Me.bTok1.UseVisualStyleBackColor = True
        '
        'T1
        '
        Me.T1.AllowUserToAddRows = False
        Me.T1.AllowUserToResizeColumns = False
        Me.T1.AllowUserToResizeRows = False
        Me.T1.BackgroundColor = System.Drawing.Color.White
        Me.T1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.T1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.T1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18})
        Me.T1.Dock = System.Windows.Forms.DockStyle.Top
        Me.T1.EnableHeadersVisualStyles = False
        Me.T1.GridColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.T1.Location = New System.Drawing.Point(3, 17)
        Me.T1.Name = "T1"
        Me.T1.ReadOnly = True
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.T1.RowHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.T1.RowHeadersVisible = False
        Me.T1.RowHeadersWidth = 15
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.T1.RowsDefaultCellStyle = DataGridViewCellStyle20
        Me.T1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.T1.Size = New System.Drawing.Size(258, 121)
        Me.T1.TabIndex = 4
        '
        'DataGridViewTextBoxColumn16
        '
        DataGridViewCellStyle1.Format = "t"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.DataGridViewTextBoxColumn16.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn16.HeaderText = "เวลาเริ่มต้น"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        Me.DataGridViewTextBoxColumn16.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn17
        '
        DataGridViewCellStyle7.Format = "t"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.DataGridViewTextBoxColumn17.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn17.HeaderText = "เวลาสิ้นสุด"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        Me.DataGridViewTextBoxColumn17.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.HeaderText = ""
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        Me.DataGridViewTextBoxColumn18.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn18.Visible = False
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.afterTimeStop1)
        Me.GroupBox3.Controls.Add(Me.afterTimeStart1)
        Me.GroupBox3.Controls.Add(Me.afterNoMust1)
        Me.GroupBox3.Controls.Add(Me.afterMust1)
        Me.GroupBox3.Controls.Add(Me.aftertxtstop1)
        Me.GroupBox3.Controls.Add(Me.aftertxtstart1)
        Me.GroupBox3.Controls.Add(Me.afterOTcheck1)
        Me.GroupBox3.Location = New System.Drawing.Point(492, 14)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(233, 117)
        Me.GroupBox3.TabIndex = 13
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "OT หลังเลิกงาน"
        '
        'afterTimeStop1
        '
        Me.afterTimeStop1.BackColor = System.Drawing.Color.White
        Me.afterTimeStop1.Location = New System.Drawing.Point(80, 57)
        Me.afterTimeStop1.Name = "afterTimeStop1"
        Me.afterTimeStop1.ReadOnly = True
        Me.afterTimeStop1.Size = New System.Drawing.Size(76, 21)
        Me.afterTimeStop1.TabIndex = 21
        '
        'afterTimeStart1
        '
        Me.afterTimeStart1.BackColor = System.Drawing.Color.White
        Me.afterTimeStart1.Location = New System.Drawing.Point(80, 35)
        Me.afterTimeStart1.Name = "afterTimeStart1"
        Me.afterTimeStart1.ReadOnly = True
        Me.afterTimeStart1.Size = New System.Drawing.Size(76, 21)
        Me.afterTimeStart1.TabIndex = 20
        '
        'afterNoMust1
        '
        Me.afterNoMust1.AutoSize = True
        Me.afterNoMust1.Checked = True
        Me.afterNoMust1.Location = New System.Drawing.Point(7, 97)
        Me.afterNoMust1.Name = "afterNoMust1"
        Me.afterNoMust1.Size = New System.Drawing.Size(185, 19)
        Me.afterNoMust1.TabIndex = 6
        Me.afterNoMust1.TabStop = True
        Me.afterNoMust1.Text = "ไม่ต้องลงเวลา เข้า/ออก ก่อนทำงาน"
        Me.afterNoMust1.UseVisualStyleBackColor = True
        '
        'afterMust1
        '
        Me.afterMust1.AutoSize = True
        Me.afterMust1.Location = New System.Drawing.Point(7, 80)
        Me.afterMust1.Name = "afterMust1"
        Me.afterMust1.Size = New System.Drawing.Size(193, 19)
        Me.afterMust1.TabIndex = 5
        Me.afterMust1.Text = "บังคับให้ลงเวลา เข้า/ออก ก่อนทำงาน"
        Me.afterMust1.UseVisualStyleBackColor = True
        '
        'aftertxtstop1
        '
        Me.aftertxtstop1.AutoSize = True
        Me.aftertxtstop1.Location = New System.Drawing.Point(34, 57)
        Me.aftertxtstop1.Name = "aftertxtstop1"
        Me.aftertxtstop1.Size = New System.Drawing.Size(34, 15)
        Me.aftertxtstop1.TabIndex = 4
        Me.aftertxtstop1.Text = "สิ้นสุด"
        '
        'aftertxtstart1
        '
        Me.aftertxtstart1.AutoSize = True
        Me.aftertxtstart1.Location = New System.Drawing.Point(34, 36)
        Me.aftertxtstart1.Name = "aftertxtstart1"
        Me.aftertxtstart1.Size = New System.Drawing.Size(40, 15)
        Me.aftertxtstart1.TabIndex = 3
        Me.aftertxtstart1.Text = "เริ่มต้น"
        '
        'afterOTcheck1
        '
        Me.afterOTcheck1.AutoSize = True
        Me.afterOTcheck1.Location = New System.Drawing.Point(7, 20)
        Me.afterOTcheck1.Name = "afterOTcheck1"
        Me.afterOTcheck1.Size = New System.Drawing.Size(149, 19)
        Me.afterOTcheck1.TabIndex = 0
        Me.afterOTcheck1.Text = "ทำงานล่วงเวลาหลังเลิกงาน"
        Me.afterOTcheck1.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox5.Controls.Add(Me.beforTimeStop1)
        Me.GroupBox5.Controls.Add(Me.beforTimeStart1)
        Me.GroupBox5.Controls.Add(Me.beforNoMust1)
        Me.GroupBox5.Controls.Add(Me.beforMust1)
        Me.GroupBox5.Controls.Add(Me.befortxtstop1)
        Me.GroupBox5.Controls.Add(Me.befortxtstart1)
        Me.GroupBox5.Controls.Add(Me.beforOTcheck1)
        Me.GroupBox5.Location = New System.Drawing.Point(11, 14)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(205, 117)
        Me.GroupBox5.TabIndex = 12
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "OT ก่อนเลิกงาน"
        '
        'beforTimeStop1
        '
        Me.beforTimeStop1.BackColor = System.Drawing.Color.White
        Me.beforTimeStop1.Location = New System.Drawing.Point(81, 58)
        Me.beforTimeStop1.Name = "beforTimeStop1"
        Me.beforTimeStop1.ReadOnly = True
        Me.beforTimeStop1.Size = New System.Drawing.Size(72, 21)
        Me.beforTimeStop1.TabIndex = 10
        '
        'beforTimeStart1
        '
        Me.beforTimeStart1.BackColor = System.Drawing.Color.White
        Me.beforTimeStart1.Location = New System.Drawing.Point(81, 35)
        Me.beforTimeStart1.Name = "beforTimeStart1"
        Me.beforTimeStart1.ReadOnly = True
        Me.beforTimeStart1.Size = New System.Drawing.Size(72, 21)
        Me.beforTimeStart1.TabIndex = 9
        '
        'beforNoMust1
        '
        Me.beforNoMust1.AutoSize = True
        Me.beforNoMust1.Checked = True
        Me.beforNoMust1.Location = New System.Drawing.Point(7, 97)
        Me.beforNoMust1.Name = "beforNoMust1"
        Me.beforNoMust1.Size = New System.Drawing.Size(185, 19)
        Me.beforNoMust1.TabIndex = 6
        Me.beforNoMust1.TabStop = True
        Me.beforNoMust1.Text = "ไม่ต้องลงเวลา เข้า/ออก ก่อนทำงาน"
        Me.beforNoMust1.UseVisualStyleBackColor = True
        '
        'beforMust1
        '
        Me.beforMust1.AutoSize = True
        Me.beforMust1.Location = New System.Drawing.Point(7, 80)
        Me.beforMust1.Name = "beforMust1"
        Me.beforMust1.Size = New System.Drawing.Size(193, 19)
        Me.beforMust1.TabIndex = 5
        Me.beforMust1.Text = "บังคับให้ลงเวลา เข้า/ออก ก่อนทำงาน"
        Me.beforMust1.UseVisualStyleBackColor = True
        '
        'befortxtstop1
        '
        Me.befortxtstop1.AutoSize = True
        Me.befortxtstop1.Location = New System.Drawing.Point(34, 57)
        Me.befortxtstop1.Name = "befortxtstop1"
        Me.befortxtstop1.Size = New System.Drawing.Size(34, 15)
        Me.befortxtstop1.TabIndex = 4
        Me.befortxtstop1.Text = "สิ้นสุด"
        '
        'befortxtstart1
        '
        Me.befortxtstart1.AutoSize = True
        Me.befortxtstart1.Location = New System.Drawing.Point(34, 36)
        Me.befortxtstart1.Name = "befortxtstart1"
        Me.befortxtstart1.Size = New System.Drawing.Size(40, 15)
        Me.befortxtstart1.TabIndex = 3
        Me.befortxtstart1.Text = "เริ่มต้น"
        '
        'beforOTcheck1
        '
        Me.beforOTcheck1.AutoSize = True
        Me.beforOTcheck1.Location = New System.Drawing.Point(7, 20)
        Me.beforOTcheck1.Name = "beforOTcheck1"
        Me.beforOTcheck1.Size = New System.Drawing.Size(146, 19)
        Me.beforOTcheck1.TabIndex = 0
        Me.beforOTcheck1.Text = "ทำงานล่วงเวลาก่อนทำงาน"
        Me.beforOTcheck1.UseVisualStyleBackColor = True
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.TabPage1.Controls.Add(Me.GroupBox6)
        Me.TabPage1.Controls.Add(Me.GroupBox7)
        Me.TabPage1.Controls.Add(Me.GroupBox12)
        Me.TabPage1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(821, 216)
        Me.TabPage1.TabIndex = 5
        Me.TabPage1.Text = "วันอังคาร  (ทำงานปกติ)"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.T2)
        Me.GroupBox6.Controls.Add(Me.bTcancel2)
        Me.GroupBox6.Controls.Add(Me.bTok2)
        Me.GroupBox6.Location = New System.Drawing.Point(233, 19)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(270, 141)
        Me.GroupBox6.TabIndex = 17
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "ช่วงเวลาทำงาน"
        '
        'T2
        '
        Me.T2.AllowUserToAddRows = False
        Me.T2.AllowUserToResizeColumns = False
        Me.T2.AllowUserToResizeRows = False
        Me.T2.BackgroundColor = System.Drawing.Color.White
        Me.T2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.T2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.T2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn23})
        Me.T2.Dock = System.Windows.Forms.DockStyle.Top
        Me.T2.EnableHeadersVisualStyles = False
        Me.T2.GridColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.T2.Location = New System.Drawing.Point(3, 17)
        Me.T2.Name = "T2"
        Me.T2.ReadOnly = True
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.T2.RowHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.T2.RowHeadersVisible = False
        Me.T2.RowHeadersWidth = 15
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.T2.RowsDefaultCellStyle = DataGridViewCellStyle3
        Me.T2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.T2.Size = New System.Drawing.Size(264, 121)
        Me.T2.TabIndex = 7
        '
        'DataGridViewTextBoxColumn13
        '
        DataGridViewCellStyle50.Format = "t"
        Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle50
        Me.DataGridViewTextBoxColumn13.HeaderText = "เวลาเริ่มต้น"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn14
        '
        DataGridViewCellStyle4.Format = "t"
        Me.DataGridViewTextBoxColumn14.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn14.HeaderText = "เวลาสิ้นสุด"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.HeaderText = ""
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        Me.DataGridViewTextBoxColumn23.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn23.Visible = False
        '
        'bTcancel2
        '
        Me.bTcancel2.Location = New System.Drawing.Point(88, 142)
        Me.bTcancel2.Name = "bTcancel2"
        Me.bTcancel2.Size = New System.Drawing.Size(75, 23)
        Me.bTcancel2.TabIndex = 6
        Me.bTcancel2.Text = "ยกเลิก"
        Me.bTcancel2.UseVisualStyleBackColor = True
        '
        'bTok2
        '
        Me.bTok2.Location = New System.Drawing.Point(7, 142)
        Me.bTok2.Name = "bTok2"
        Me.bTok2.Size = New System.Drawing.Size(75, 23)
        Me.bTok2.TabIndex = 5
        Me.bTok2.Text = "เพิ่มเวลา"
        Me.bTok2.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox7.Controls.Add(Me.afterTimeStop2)
        Me.GroupBox7.Controls.Add(Me.afterTimeStart2)
        Me.GroupBox7.Controls.Add(Me.afterNoMust2)
        Me.GroupBox7.Controls.Add(Me.afterMust2)
        Me.GroupBox7.Controls.Add(Me.aftertxtstop2)
        Me.GroupBox7.Controls.Add(Me.aftertxtstart2)
        Me.GroupBox7.Controls.Add(Me.afterOTcheck2)
        Me.GroupBox7.Location = New System.Drawing.Point(509, 19)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(205, 117)
        Me.GroupBox7.TabIndex = 16
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "OT หลังเลิกงาน"
        '
        'afterTimeStop2
        '
        Me.afterTimeStop2.BackColor = System.Drawing.Color.White
        Me.afterTimeStop2.Location = New System.Drawing.Point(80, 57)
        Me.afterTimeStop2.Name = "afterTimeStop2"
        Me.afterTimeStop2.ReadOnly = True
        Me.afterTimeStop2.Size = New System.Drawing.Size(76, 21)
        Me.afterTimeStop2.TabIndex = 11
        '
        'afterTimeStart2
        '
        Me.afterTimeStart2.BackColor = System.Drawing.Color.White
        Me.afterTimeStart2.Location = New System.Drawing.Point(80, 35)
        Me.afterTimeStart2.Name = "afterTimeStart2"
        Me.afterTimeStart2.ReadOnly = True
        Me.afterTimeStart2.Size = New System.Drawing.Size(76, 21)
        Me.afterTimeStart2.TabIndex = 10
        '
        'afterNoMust2
        '
        Me.afterNoMust2.AutoSize = True
        Me.afterNoMust2.Checked = True
        Me.afterNoMust2.Location = New System.Drawing.Point(7, 97)
        Me.afterNoMust2.Name = "afterNoMust2"
        Me.afterNoMust2.Size = New System.Drawing.Size(185, 19)
        Me.afterNoMust2.TabIndex = 6
        Me.afterNoMust2.TabStop = True
        Me.afterNoMust2.Text = "ไม่ต้องลงเวลา เข้า/ออก ก่อนทำงาน"
        Me.afterNoMust2.UseVisualStyleBackColor = True
        '
        'afterMust2
        '
        Me.afterMust2.AutoSize = True
        Me.afterMust2.Location = New System.Drawing.Point(7, 80)
        Me.afterMust2.Name = "afterMust2"
        Me.afterMust2.Size = New System.Drawing.Size(193, 19)
        Me.afterMust2.TabIndex = 5
        Me.afterMust2.Text = "บังคับให้ลงเวลา เข้า/ออก ก่อนทำงาน"
        Me.afterMust2.UseVisualStyleBackColor = True
        '
        'aftertxtstop2
        '
        Me.aftertxtstop2.AutoSize = True
        Me.aftertxtstop2.Location = New System.Drawing.Point(34, 57)
        Me.aftertxtstop2.Name = "aftertxtstop2"
        Me.aftertxtstop2.Size = New System.Drawing.Size(34, 15)
        Me.aftertxtstop2.TabIndex = 4
        Me.aftertxtstop2.Text = "สิ้นสุด"
        '
        'aftertxtstart2
        '
        Me.aftertxtstart2.AutoSize = True
        Me.aftertxtstart2.Location = New System.Drawing.Point(34, 36)
        Me.aftertxtstart2.Name = "aftertxtstart2"
        Me.aftertxtstart2.Size = New System.Drawing.Size(40, 15)
        Me.aftertxtstart2.TabIndex = 3
        Me.aftertxtstart2.Text = "เริ่มต้น"
        '
        'afterOTcheck2
        '
        Me.afterOTcheck2.AutoSize = True
        Me.afterOTcheck2.Location = New System.Drawing.Point(7, 16)
        Me.afterOTcheck2.Name = "afterOTcheck2"
        Me.afterOTcheck2.Size = New System.Drawing.Size(149, 19)
        Me.afterOTcheck2.TabIndex = 0
        Me.afterOTcheck2.Text = "ทำงานล่วงเวลาหลังเลิกงาน"
        Me.afterOTcheck2.UseVisualStyleBackColor = True
        '
        'GroupBox12
        '
        Me.GroupBox12.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox12.Controls.Add(Me.beforTimeStop2)
        Me.GroupBox12.Controls.Add(Me.beforTimeStart2)
        Me.GroupBox12.Controls.Add(Me.beforNoMust2)
        Me.GroupBox12.Controls.Add(Me.beforMust2)
        Me.GroupBox12.Controls.Add(Me.befortxtstop2)
        Me.GroupBox12.Controls.Add(Me.befortxtstart2)
        Me.GroupBox12.Controls.Add(Me.beforOTcheck2)
        Me.GroupBox12.Location = New System.Drawing.Point(22, 19)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(205, 117)
        Me.GroupBox12.TabIndex = 15
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "OT ก่อนเลิกงาน"
        '
        'beforTimeStop2
        '
        Me.beforTimeStop2.BackColor = System.Drawing.Color.White
        Me.beforTimeStop2.Location = New System.Drawing.Point(74, 58)
        Me.beforTimeStop2.Name = "beforTimeStop2"
        Me.beforTimeStop2.ReadOnly = True
        Me.beforTimeStop2.Size = New System.Drawing.Size(79, 21)
        Me.beforTimeStop2.TabIndex = 11
        '
        'beforTimeStart2
        '
        Me.beforTimeStart2.BackColor = System.Drawing.Color.White
        Me.beforTimeStart2.Location = New System.Drawing.Point(74, 36)
        Me.beforTimeStart2.Name = "beforTimeStart2"
        Me.beforTimeStart2.ReadOnly = True
        Me.beforTimeStart2.Size = New System.Drawing.Size(79, 21)
        Me.beforTimeStart2.TabIndex = 10
        '
        'beforNoMust2
        '
        Me.beforNoMust2.AutoSize = True
        Me.beforNoMust2.Checked = True
        Me.beforNoMust2.Location = New System.Drawing.Point(7, 97)
        Me.beforNoMust2.Name = "beforNoMust2"
        Me.beforNoMust2.Size = New System.Drawing.Size(185, 19)
        Me.beforNoMust2.TabIndex = 6
        Me.beforNoMust2.TabStop = True
        Me.beforNoMust2.Text = "ไม่ต้องลงเวลา เข้า/ออก ก่อนทำงาน"
        Me.beforNoMust2.UseVisualStyleBackColor = True
        '
        'beforMust2
        '
        Me.beforMust2.AutoSize = True
        Me.beforMust2.Location = New System.Drawing.Point(7, 80)
        Me.beforMust2.Name = "beforMust2"
        Me.beforMust2.Size = New System.Drawing.Size(193, 19)
        Me.beforMust2.TabIndex = 5
        Me.beforMust2.Text = "บังคับให้ลงเวลา เข้า/ออก ก่อนทำงาน"
        Me.beforMust2.UseVisualStyleBackColor = True
        '
        'befortxtstop2
        '
        Me.befortxtstop2.AutoSize = True
        Me.befortxtstop2.Location = New System.Drawing.Point(34, 57)
        Me.befortxtstop2.Name = "befortxtstop2"
        Me.befortxtstop2.Size = New System.Drawing.Size(34, 15)
        Me.befortxtstop2.TabIndex = 4
        Me.befortxtstop2.Text = "สิ้นสุด"
        '
        'befortxtstart2
        '
        Me.befortxtstart2.AutoSize = True
        Me.befortxtstart2.Location = New System.Drawing.Point(34, 36)
        Me.befortxtstart2.Name = "befortxtstart2"
        Me.befortxtstart2.Size = New System.Drawing.Size(40, 15)
        Me.befortxtstart2.TabIndex = 3
        Me.befortxtstart2.Text = "เริ่มต้น"
        '
        'beforOTcheck2
        '
        Me.beforOTcheck2.AutoSize = True
        Me.beforOTcheck2.Location = New System.Drawing.Point(7, 15)
        Me.beforOTcheck2.Name = "beforOTcheck2"
        Me.beforOTcheck2.Size = New System.Drawing.Size(146, 19)
        Me.beforOTcheck2.TabIndex = 0
        Me.beforOTcheck2.Text = "ทำงานล่วงเวลาก่อนทำงาน"
        Me.beforOTcheck2.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.TabPage4.Controls.Add(Me.GroupBox11)
        Me.TabPage4.Controls.Add(Me.GroupBox8)
        Me.TabPage4.Controls.Add(Me.GroupBox14)
        Me.TabPage4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TabPage4.Location = New System.Drawing.Point(4, 25)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(821, 216)
        Me.TabPage4.TabIndex = 6
        Me.TabPage4.Text = "วันพุธ (ทำงานปกติ)"
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.T3)
        Me.GroupBox11.Controls.Add(Me.bTcancel3)
        Me.GroupBox11.Controls.Add(Me.bTok3)
        Me.GroupBox11.Location = New System.Drawing.Point(233, 19)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(262, 141)
        Me.GroupBox11.TabIndex = 17
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "ช่วงเวลาทำงาน"
        '
        'T3
        '
        Me.T3.AllowUserToAddRows = False
        Me.T3.AllowUserToResizeColumns = False
        Me.T3.AllowUserToResizeRows = False
        Me.T3.BackgroundColor = System.Drawing.Color.White
        Me.T3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.T3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.T3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn25})
        Me.T3.Dock = System.Windows.Forms.DockStyle.Top
        Me.T3.EnableHeadersVisualStyles = False
        Me.T3.GridColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.T3.Location = New System.Drawing.Point(3, 17)
        Me.T3.Name = "T3"
        Me.T3.ReadOnly = True
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.T3.RowHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.T3.RowHeadersVisible = False
        Me.T3.RowHeadersWidth = 15
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.T3.RowsDefaultCellStyle = DataGridViewCellStyle9
        Me.T3.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.T3.Size = New System.Drawing.Size(256, 121)
        Me.T3.TabIndex = 7
        '
        'DataGridViewTextBoxColumn10
        '
        DataGridViewCellStyle30.Format = "t"
        Me.DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle30
        Me.DataGridViewTextBoxColumn10.HeaderText = "เวลาเริ่มต้น"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn11
        '
        DataGridViewCellStyle26.Format = "t"
        Me.DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle26
        Me.DataGridViewTextBoxColumn11.HeaderText = "เวลาสิ้นสุด"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.HeaderText = ""
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        Me.DataGridViewTextBoxColumn25.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn25.Visible = False
        '
        'bTcancel3
        '
        Me.bTcancel3.Location = New System.Drawing.Point(88, 142)
        Me.bTcancel3.Name = "bTcancel3"
        Me.bTcancel3.Size = New System.Drawing.Size(75, 23)
        Me.bTcancel3.TabIndex = 6
        Me.bTcancel3.Text = "ยกเลิก"
        Me.bTcancel3.UseVisualStyleBackColor = True
        '
        'bTok3
        '
        Me.bTok3.Location = New System.Drawing.Point(7, 142)
        Me.bTok3.Name = "bTok3"
        Me.bTok3.Size = New System.Drawing.Size(75, 23)
        Me.bTok3.TabIndex = 5
        Me.bTok3.Text = "เพิ่มเวลา"
        Me.bTok3.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox8.Controls.Add(Me.afterTimeStop3)
        Me.GroupBox8.Controls.Add(Me.afterTimeStart3)
        Me.GroupBox8.Controls.Add(Me.afterNoMust3)
        Me.GroupBox8.Controls.Add(Me.afterMust3)
        Me.GroupBox8.Controls.Add(Me.aftertxtstop3)
        Me.GroupBox8.Controls.Add(Me.aftertxtstart3)
        Me.GroupBox8.Controls.Add(Me.afterOTcheck3)
        Me.GroupBox8.Location = New System.Drawing.Point(501, 19)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(205, 117)
        Me.GroupBox8.TabIndex = 16
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "OT หลังเลิกงาน"
        '
        'afterTimeStop3
        '
        Me.afterTimeStop3.BackColor = System.Drawing.Color.White
        Me.afterTimeStop3.Location = New System.Drawing.Point(80, 57)
        Me.afterTimeStop3.Name = "afterTimeStop3"
        Me.afterTimeStop3.ReadOnly = True
        Me.afterTimeStop3.Size = New System.Drawing.Size(76, 21)
        Me.afterTimeStop3.TabIndex = 13
        '
        'afterTimeStart3
        '
        Me.afterTimeStart3.BackColor = System.Drawing.Color.White
        Me.afterTimeStart3.Location = New System.Drawing.Point(80, 35)
        Me.afterTimeStart3.Name = "afterTimeStart3"
        Me.afterTimeStart3.ReadOnly = True
        Me.afterTimeStart3.Size = New System.Drawing.Size(76, 21)
        Me.afterTimeStart3.TabIndex = 12
        '
        'afterNoMust3
        '
        Me.afterNoMust3.AutoSize = True
        Me.afterNoMust3.Checked = True
        Me.afterNoMust3.Location = New System.Drawing.Point(7, 97)
        Me.afterNoMust3.Name = "afterNoMust3"
        Me.afterNoMust3.Size = New System.Drawing.Size(185, 19)
        Me.afterNoMust3.TabIndex = 6
        Me.afterNoMust3.TabStop = True
        Me.afterNoMust3.Text = "ไม่ต้องลงเวลา เข้า/ออก ก่อนทำงาน"
        Me.afterNoMust3.UseVisualStyleBackColor = True
        '
        'afterMust3
        '
        Me.afterMust3.AutoSize = True
        Me.afterMust3.Location = New System.Drawing.Point(7, 80)
        Me.afterMust3.Name = "afterMust3"
        Me.afterMust3.Size = New System.Drawing.Size(193, 19)
        Me.afterMust3.TabIndex = 5
        Me.afterMust3.Text = "บังคับให้ลงเวลา เข้า/ออก ก่อนทำงาน"
        Me.afterMust3.UseVisualStyleBackColor = True
        '
        'aftertxtstop3
        '
        Me.aftertxtstop3.AutoSize = True
        Me.aftertxtstop3.Location = New System.Drawing.Point(34, 57)
        Me.aftertxtstop3.Name = "aftertxtstop3"
        Me.aftertxtstop3.Size = New System.Drawing.Size(34, 15)
        Me.aftertxtstop3.TabIndex = 4
        Me.aftertxtstop3.Text = "สิ้นสุด"
        '
        'aftertxtstart3
        '
        Me.aftertxtstart3.AutoSize = True
        Me.aftertxtstart3.Location = New System.Drawing.Point(34, 36)
        Me.aftertxtstart3.Name = "aftertxtstart3"
        Me.aftertxtstart3.Size = New System.Drawing.Size(40, 15)
        Me.aftertxtstart3.TabIndex = 3
        Me.aftertxtstart3.Text = "เริ่มต้น"
        '
        'afterOTcheck3
        '
        Me.afterOTcheck3.AutoSize = True
        Me.afterOTcheck3.Location = New System.Drawing.Point(7, 16)
        Me.afterOTcheck3.Name = "afterOTcheck3"
        Me.afterOTcheck3.Size = New System.Drawing.Size(149, 19)
        Me.afterOTcheck3.TabIndex = 0
        Me.afterOTcheck3.Text = "ทำงานล่วงเวลาหลังเลิกงาน"
        Me.afterOTcheck3.UseVisualStyleBackColor = True
        '
        'GroupBox14
        '
        Me.GroupBox14.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox14.Controls.Add(Me.beforTimeStop3)
        Me.GroupBox14.Controls.Add(Me.beforTimeStart3)
        Me.GroupBox14.Controls.Add(Me.beforNoMust3)
        Me.GroupBox14.Controls.Add(Me.beforMust3)
        Me.GroupBox14.Controls.Add(Me.befortxtstop3)
        Me.GroupBox14.Controls.Add(Me.befortxtstart3)
        Me.GroupBox14.Controls.Add(Me.beforOTcheck3)
        Me.GroupBox14.Location = New System.Drawing.Point(22, 19)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(205, 117)
        Me.GroupBox14.TabIndex = 15
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "OT ก่อนเลิกงาน"
        '
        'beforTimeStop3
        '
        Me.beforTimeStop3.BackColor = System.Drawing.Color.White
        Me.beforTimeStop3.Location = New System.Drawing.Point(80, 58)
        Me.beforTimeStop3.Name = "beforTimeStop3"
        Me.beforTimeStop3.ReadOnly = True
        Me.beforTimeStop3.Size = New System.Drawing.Size(73, 21)
        Me.beforTimeStop3.TabIndex = 11
        '
        'beforTimeStart3
        '
        Me.beforTimeStart3.BackColor = System.Drawing.Color.White
        Me.beforTimeStart3.Location = New System.Drawing.Point(80, 36)
        Me.beforTimeStart3.Name = "beforTimeStart3"
        Me.beforTimeStart3.ReadOnly = True
        Me.beforTimeStart3.Size = New System.Drawing.Size(73, 21)
        Me.beforTimeStart3.TabIndex = 10
        '
        'beforNoMust3
        '
        Me.beforNoMust3.AutoSize = True
        Me.beforNoMust3.Checked = True
        Me.beforNoMust3.Location = New System.Drawing.Point(7, 97)
        Me.beforNoMust3.Name = "beforNoMust3"
        Me.beforNoMust3.Size = New System.Drawing.Size(185, 19)
        Me.beforNoMust3.TabIndex = 6
        Me.beforNoMust3.TabStop = True
        Me.beforNoMust3.Text = "ไม่ต้องลงเวลา เข้า/ออก ก่อนทำงาน"
        Me.beforNoMust3.UseVisualStyleBackColor = True
        '
        'beforMust3
        '
        Me.beforMust3.AutoSize = True
        Me.beforMust3.Location = New System.Drawing.Point(7, 80)
        Me.beforMust3.Name = "beforMust3"
        Me.beforMust3.Size = New System.Drawing.Size(193, 19)
        Me.beforMust3.TabIndex = 5
        Me.beforMust3.Text = "บังคับให้ลงเวลา เข้า/ออก ก่อนทำงาน"
        Me.beforMust3.UseVisualStyleBackColor = True
        '
        'befortxtstop3
        '
        Me.befortxtstop3.AutoSize = True
        Me.befortxtstop3.Location = New System.Drawing.Point(34, 57)
        Me.befortxtstop3.Name = "befortxtstop3"
        Me.befortxtstop3.Size = New System.Drawing.Size(34, 15)
        Me.befortxtstop3.TabIndex = 4
        Me.befortxtstop3.Text = "สิ้นสุด"
        '
        'befortxtstart3
        '
        Me.befortxtstart3.AutoSize = True
        Me.befortxtstart3.Location = New System.Drawing.Point(34, 36)
        Me.befortxtstart3.Name = "befortxtstart3"
        Me.befortxtstart3.Size = New System.Drawing.Size(40, 15)
        Me.befortxtstart3.TabIndex = 3
        Me.befortxtstart3.Text = "เริ่มต้น"
        '
        'beforOTcheck3
        '
        Me.beforOTcheck3.AutoSize = True
        Me.beforOTcheck3.Location = New System.Drawing.Point(7, 16)
        Me.beforOTcheck3.Name = "beforOTcheck3"
        Me.beforOTcheck3.Size = New System.Drawing.Size(146, 19)
        Me.beforOTcheck3.TabIndex = 0
        Me.beforOTcheck3.Text = "ทำงานล่วงเวลาก่อนทำงาน"
        Me.beforOTcheck3.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.TabPage5.Controls.Add(Me.GroupBox13)
        Me.TabPage5.Controls.Add(Me.GroupBox9)
        Me.TabPage5.Controls.Add(Me.GroupBox16)
        Me.TabPage5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TabPage5.Location = New System.Drawing.Point(4, 25)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(821, 216)
        Me.TabPage5.TabIndex = 7
        Me.TabPage5.Text = "วันพฤหัส (ทำงานปกติ)"
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.T4)
        Me.GroupBox13.Controls.Add(Me.bTcancel4)
        Me.GroupBox13.Controls.Add(Me.bTok4)
        Me.GroupBox13.Location = New System.Drawing.Point(234, 19)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(260, 141)
        Me.GroupBox13.TabIndex = 17
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "ช่วงเวลาทำงาน"
        '
        'T4
        '
        Me.T4.AllowUserToAddRows = False
        Me.T4.AllowUserToResizeColumns = False
        Me.T4.AllowUserToResizeRows = False
        Me.T4.BackgroundColor = System.Drawing.Color.White
        Me.T4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.T4.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle15
        Me.T4.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.T4.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn27})
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle16.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.T4.DefaultCellStyle = DataGridViewCellStyle16
        Me.T4.Dock = System.Windows.Forms.DockStyle.Top
        Me.T4.EnableHeadersVisualStyles = False
        Me.T4.GridColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.T4.Location = New System.Drawing.Point(3, 16)
        Me.T4.Name = "T4"
        Me.T4.ReadOnly = True
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.T4.RowHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.T4.RowHeadersVisible = False
        Me.T4.RowHeadersWidth = 15
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.T4.RowsDefaultCellStyle = DataGridViewCellStyle12
        Me.T4.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.T4.Size = New System.Drawing.Size(254, 121)
        Me.T4.TabIndex = 7
        '
        'DataGridViewTextBoxColumn7
        '
        DataGridViewCellStyle5.Format = "t"
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn7.HeaderText = "เวลาเริ่มต้น"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn8
        '
        DataGridViewCellStyle6.Format = "t"
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn8.HeaderText = "เวลาสิ้นสุด"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.HeaderText = ""
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ReadOnly = True
        Me.DataGridViewTextBoxColumn27.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn27.Visible = False
        '
        'bTcancel4
        '
        Me.bTcancel4.Location = New System.Drawing.Point(88, 142)
        Me.bTcancel4.Name = "bTcancel4"
        Me.bTcancel4.Size = New System.Drawing.Size(75, 23)
        Me.bTcancel4.TabIndex = 6
        Me.bTcancel4.Text = "ยกเลิก"
        Me.bTcancel4.UseVisualStyleBackColor = True
        '
        'bTok4
        '
        Me.bTok4.Location = New System.Drawing.Point(7, 142)
        Me.bTok4.Name = "bTok4"
        Me.bTok4.Size = New System.Drawing.Size(75, 23)
        Me.bTok4.TabIndex = 5
        Me.bTok4.Text = "เพิ่มเวลา"
        Me.bTok4.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox9.Controls.Add(Me.afterTimeStop4)
        Me.GroupBox9.Controls.Add(Me.afterTimeStart4)
        Me.GroupBox9.Controls.Add(Me.afterNoMust4)
        Me.GroupBox9.Controls.Add(Me.afterMust4)
        Me.GroupBox9.Controls.Add(Me.aftertxtstop4)
        Me.GroupBox9.Controls.Add(Me.aftertxtstart4)
        Me.GroupBox9.Controls.Add(Me.afterOTcheck4)
        Me.GroupBox9.Location = New System.Drawing.Point(500, 19)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(205, 117)
        Me.GroupBox9.TabIndex = 16
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "OT หลังเลิกงาน"
        '
        'afterTimeStop4
        '
        Me.afterTimeStop4.BackColor = System.Drawing.Color.White
        Me.afterTimeStop4.Location = New System.Drawing.Point(80, 57)
        Me.afterTimeStop4.Name = "afterTimeStop4"
        Me.afterTimeStop4.ReadOnly = True
        Me.afterTimeStop4.Size = New System.Drawing.Size(76, 20)
        Me.afterTimeStop4.TabIndex = 11
        '
        'afterTimeStart4
        '
        Me.afterTimeStart4.BackColor = System.Drawing.Color.White
        Me.afterTimeStart4.Location = New System.Drawing.Point(80, 35)
        Me.afterTimeStart4.Name = "afterTimeStart4"
        Me.afterTimeStart4.ReadOnly = True
        Me.afterTimeStart4.Size = New System.Drawing.Size(76, 20)
        Me.afterTimeStart4.TabIndex = 10
        '
        'afterNoMust4
        '
        Me.afterNoMust4.AutoSize = True
        Me.afterNoMust4.Checked = True
        Me.afterNoMust4.Location = New System.Drawing.Point(7, 97)
        Me.afterNoMust4.Name = "afterNoMust4"
        Me.afterNoMust4.Size = New System.Drawing.Size(186, 17)
        Me.afterNoMust4.TabIndex = 6
        Me.afterNoMust4.TabStop = True
        Me.afterNoMust4.Text = "ไม่ต้องลงเวลา เข้า/ออก ก่อนทำงาน"
        Me.afterNoMust4.UseVisualStyleBackColor = True
        '
        'afterMust4
        '
        Me.afterMust4.AutoSize = True
        Me.afterMust4.Location = New System.Drawing.Point(7, 80)
        Me.afterMust4.Name = "afterMust4"
        Me.afterMust4.Size = New System.Drawing.Size(194, 17)
        Me.afterMust4.TabIndex = 5
        Me.afterMust4.Text = "บังคับให้ลงเวลา เข้า/ออก ก่อนทำงาน"
        Me.afterMust4.UseVisualStyleBackColor = True
        '
        'aftertxtstop4
        '
        Me.aftertxtstop4.AutoSize = True
        Me.aftertxtstop4.Location = New System.Drawing.Point(34, 57)
        Me.aftertxtstop4.Name = "aftertxtstop4"
        Me.aftertxtstop4.Size = New System.Drawing.Size(34, 13)
        Me.aftertxtstop4.TabIndex = 4
        Me.aftertxtstop4.Text = "สิ้นสุด"
        '
        'aftertxtstart4
        '
        Me.aftertxtstart4.AutoSize = True
        Me.aftertxtstart4.Location = New System.Drawing.Point(34, 36)
        Me.aftertxtstart4.Name = "aftertxtstart4"
        Me.aftertxtstart4.Size = New System.Drawing.Size(40, 13)
        Me.aftertxtstart4.TabIndex = 3
        Me.aftertxtstart4.Text = "เริ่มต้น"
        '
        'afterOTcheck4
        '
        Me.afterOTcheck4.AutoSize = True
        Me.afterOTcheck4.Location = New System.Drawing.Point(7, 20)
        Me.afterOTcheck4.Name = "afterOTcheck4"
        Me.afterOTcheck4.Size = New System.Drawing.Size(149, 17)
        Me.afterOTcheck4.TabIndex = 0
        Me.afterOTcheck4.Text = "ทำงานล่วงเวลาหลังเลิกงาน"
        Me.afterOTcheck4.UseVisualStyleBackColor = True
        '
        'GroupBox16
        '
        Me.GroupBox16.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox16.Controls.Add(Me.beforTimeStop4)
        Me.GroupBox16.Controls.Add(Me.beforTimeStart4)
        Me.GroupBox16.Controls.Add(Me.beforNoMust4)
        Me.GroupBox16.Controls.Add(Me.beforMust4)
        Me.GroupBox16.Controls.Add(Me.befortxtstop4)
        Me.GroupBox16.Controls.Add(Me.befortxtstart4)
        Me.GroupBox16.Controls.Add(Me.beforOTcheck4)
        Me.GroupBox16.Location = New System.Drawing.Point(22, 19)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(205, 117)
        Me.GroupBox16.TabIndex = 15
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "OT ก่อนเลิกงาน"
        '
        'beforTimeStop4
        '
        Me.beforTimeStop4.BackColor = System.Drawing.Color.White
        Me.beforTimeStop4.Location = New System.Drawing.Point(81, 56)
        Me.beforTimeStop4.Name = "beforTimeStop4"
        Me.beforTimeStop4.ReadOnly = True
        Me.beforTimeStop4.Size = New System.Drawing.Size(72, 20)
        Me.beforTimeStop4.TabIndex = 11
        '
        'beforTimeStart4
        '
        Me.beforTimeStart4.BackColor = System.Drawing.Color.White
        Me.beforTimeStart4.Location = New System.Drawing.Point(81, 35)
        Me.beforTimeStart4.Name = "beforTimeStart4"
        Me.beforTimeStart4.ReadOnly = True
        Me.beforTimeStart4.Size = New System.Drawing.Size(72, 20)
        Me.beforTimeStart4.TabIndex = 10
        '
        'beforNoMust4
        '
        Me.beforNoMust4.AutoSize = True
        Me.beforNoMust4.Checked = True
        Me.beforNoMust4.Location = New System.Drawing.Point(7, 97)
        Me.beforNoMust4.Name = "beforNoMust4"
        Me.beforNoMust4.Size = New System.Drawing.Size(186, 17)
        Me.beforNoMust4.TabIndex = 6
        Me.beforNoMust4.TabStop = True
        Me.beforNoMust4.Text = "ไม่ต้องลงเวลา เข้า/ออก ก่อนทำงาน"
        Me.beforNoMust4.UseVisualStyleBackColor = True
        '
        'beforMust4
        '
        Me.beforMust4.AutoSize = True
        Me.beforMust4.Location = New System.Drawing.Point(7, 80)
        Me.beforMust4.Name = "beforMust4"
        Me.beforMust4.Size = New System.Drawing.Size(194, 17)
        Me.beforMust4.TabIndex = 5
        Me.beforMust4.Text = "บังคับให้ลงเวลา เข้า/ออก ก่อนทำงาน"
        Me.beforMust4.UseVisualStyleBackColor = True
        '
        'befortxtstop4
        '
        Me.befortxtstop4.AutoSize = True
        Me.befortxtstop4.Location = New System.Drawing.Point(34, 57)
        Me.befortxtstop4.Name = "befortxtstop4"
        Me.befortxtstop4.Size = New System.Drawing.Size(34, 13)
        Me.befortxtstop4.TabIndex = 4
        Me.befortxtstop4.Text = "สิ้นสุด"
        '
        'befortxtstart4
        '
        Me.befortxtstart4.AutoSize = True
        Me.befortxtstart4.Location = New System.Drawing.Point(34, 36)
        Me.befortxtstart4.Name = "befortxtstart4"
        Me.befortxtstart4.Size = New System.Drawing.Size(40, 13)
        Me.befortxtstart4.TabIndex = 3
        Me.befortxtstart4.Text = "เริ่มต้น"
        '
        'beforOTcheck4
        '
        Me.beforOTcheck4.AutoSize = True
        Me.beforOTcheck4.Location = New System.Drawing.Point(7, 20)
        Me.beforOTcheck4.Name = "beforOTcheck4"
        Me.beforOTcheck4.Size = New System.Drawing.Size(146, 17)
        Me.beforOTcheck4.TabIndex = 0
        Me.beforOTcheck4.Text = "ทำงานล่วงเวลาก่อนทำงาน"
        Me.beforOTcheck4.UseVisualStyleBackColor = True
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.TabPage6.Controls.Add(Me.GroupBox15)
        Me.TabPage6.Controls.Add(Me.GroupBox10)
        Me.TabPage6.Controls.Add(Me.GroupBox18)
        Me.TabPage6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TabPage6.Location = New System.Drawing.Point(4, 25)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(821, 216)
        Me.TabPage6.TabIndex = 8
        Me.TabPage6.Text = "วันศุกร์ (ทำงานปกติ)"
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.T5)
        Me.GroupBox15.Controls.Add(Me.bTcancel5)
        Me.GroupBox15.Controls.Add(Me.bTok5)
        Me.GroupBox15.Location = New System.Drawing.Point(234, 19)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(265, 141)
        Me.GroupBox15.TabIndex = 17
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "ช่วงเวลาทำงาน"
        '
        'T5
        '
        Me.T5.AllowUserToAddRows = False
        Me.T5.AllowUserToResizeColumns = False
        Me.T5.AllowUserToResizeRows = False
        Me.T5.BackgroundColor = System.Drawing.Color.White
        Me.T5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle17.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.T5.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle17
        Me.T5.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.T5.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn29})
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle18.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.T5.DefaultCellStyle = DataGridViewCellStyle18
        Me.T5.Dock = System.Windows.Forms.DockStyle.Top
        Me.T5.EnableHeadersVisualStyles = False
        Me.T5.GridColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.T5.Location = New System.Drawing.Point(3, 16)
        Me.T5.Name = "T5"
        Me.T5.ReadOnly = True
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle34.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle34.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle34.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle34.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle34.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.T5.RowHeadersDefaultCellStyle = DataGridViewCellStyle34
        Me.T5.RowHeadersVisible = False
        Me.T5.RowHeadersWidth = 15
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.T5.RowsDefaultCellStyle = DataGridViewCellStyle14
        Me.T5.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.T5.Size = New System.Drawing.Size(259, 121)
        Me.T5.TabIndex = 7
        '
        'DataGridViewTextBoxColumn4
        '
        DataGridViewCellStyle22.Format = "t"
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle22
        Me.DataGridViewTextBoxColumn4.HeaderText = "เวลาเริ่มต้น"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn5
        '
        DataGridViewCellStyle23.Format = "t"
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle23
        Me.DataGridViewTextBoxColumn5.HeaderText = "เวลาสิ้นสุด"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.HeaderText = ""
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.ReadOnly = True
        Me.DataGridViewTextBoxColumn29.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn29.Visible = False
        '
        'bTcancel5
        '
        Me.bTcancel5.Location = New System.Drawing.Point(88, 142)
        Me.bTcancel5.Name = "bTcancel5"
        Me.bTcancel5.Size = New System.Drawing.Size(75, 23)
        Me.bTcancel5.TabIndex = 6
        Me.bTcancel5.Text = "ยกเลิก"
        Me.bTcancel5.UseVisualStyleBackColor = True
        '
        'bTok5
        '
        Me.bTok5.Location = New System.Drawing.Point(7, 142)
        Me.bTok5.Name = "bTok5"
        Me.bTok5.Size = New System.Drawing.Size(75, 23)
        Me.bTok5.TabIndex = 5
        Me.bTok5.Text = "เพิ่มเวลา"
        Me.bTok5.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox10.Controls.Add(Me.afterTimeStop5)
        Me.GroupBox10.Controls.Add(Me.afterTimeStart5)
        Me.GroupBox10.Controls.Add(Me.afterNoMust5)
        Me.GroupBox10.Controls.Add(Me.afterMust5)
        Me.GroupBox10.Controls.Add(Me.aftertxtstop5)
        Me.GroupBox10.Controls.Add(Me.aftertxtstart5)
        Me.GroupBox10.Controls.Add(Me.afterOTcheck5)
        Me.GroupBox10.Location = New System.Drawing.Point(505, 19)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(205, 117)
        Me.GroupBox10.TabIndex = 16
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "OT หลังเลิกงาน"
        '
        'afterTimeStop5
        '
        Me.afterTimeStop5.BackColor = System.Drawing.Color.White
        Me.afterTimeStop5.Location = New System.Drawing.Point(80, 57)
        Me.afterTimeStop5.Name = "afterTimeStop5"
        Me.afterTimeStop5.ReadOnly = True
        Me.afterTimeStop5.Size = New System.Drawing.Size(76, 20)
        Me.afterTimeStop5.TabIndex = 11
        '
        'afterTimeStart5
        '
        Me.afterTimeStart5.BackColor = System.Drawing.Color.White
        Me.afterTimeStart5.Location = New System.Drawing.Point(80, 35)
        Me.afterTimeStart5.Name = "afterTimeStart5"
        Me.afterTimeStart5.ReadOnly = True
        Me.afterTimeStart5.Size = New System.Drawing.Size(76, 20)
        Me.afterTimeStart5.TabIndex = 10
        '
        'afterNoMust5
        '
        Me.afterNoMust5.Checked = True
        Me.afterNoMust5.Enabled = False
        Me.afterNoMust5.Location = New System.Drawing.Point(7, 97)
        Me.afterNoMust5.Name = "afterNoMust5"
        Me.afterNoMust5.Size = New System.Drawing.Size(186, 17)
        Me.afterNoMust5.TabIndex = 6
        Me.afterNoMust5.TabStop = True
        Me.afterNoMust5.Text = "ไม่ต้องลงเวลา เข้า/ออก ก่อนทำงาน"
        Me.afterNoMust5.UseVisualStyleBackColor = True
        '
        'afterMust5
        '
        Me.afterMust5.Enabled = False
        Me.afterMust5.Location = New System.Drawing.Point(7, 80)
        Me.afterMust5.Name = "afterMust5"
        Me.afterMust5.Size = New System.Drawing.Size(194, 17)
        Me.afterMust5.TabIndex = 5
        Me.afterMust5.Text = "บังคับให้ลงเวลา เข้า/ออก ก่อนทำงาน"
        Me.afterMust5.UseVisualStyleBackColor = True
        '
        'aftertxtstop5
        '
        Me.aftertxtstop5.AutoSize = True
        Me.aftertxtstop5.Location = New System.Drawing.Point(34, 57)
        Me.aftertxtstop5.Name = "aftertxtstop5"
        Me.aftertxtstop5.Size = New System.Drawing.Size(34, 13)
        Me.aftertxtstop5.TabIndex = 4
        Me.aftertxtstop5.Text = "สิ้นสุด"
        '
        'aftertxtstart5
        '
        Me.aftertxtstart5.AutoSize = True
        Me.aftertxtstart5.Location = New System.Drawing.Point(34, 36)
        Me.aftertxtstart5.Name = "aftertxtstart5"
        Me.aftertxtstart5.Size = New System.Drawing.Size(40, 13)
        Me.aftertxtstart5.TabIndex = 3
        Me.aftertxtstart5.Text = "เริ่มต้น"
        '
        'afterOTcheck5
        '
        Me.afterOTcheck5.AutoSize = True
        Me.afterOTcheck5.Location = New System.Drawing.Point(7, 20)
        Me.afterOTcheck5.Name = "afterOTcheck5"
        Me.afterOTcheck5.Size = New System.Drawing.Size(149, 17)
        Me.afterOTcheck5.TabIndex = 0
        Me.afterOTcheck5.Text = "ทำงานล่วงเวลาหลังเลิกงาน"
        Me.afterOTcheck5.UseVisualStyleBackColor = True
        '
        'GroupBox18
        '
        Me.GroupBox18.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox18.Controls.Add(Me.beforTimeStop5)
        Me.GroupBox18.Controls.Add(Me.beforTimeStart5)
        Me.GroupBox18.Controls.Add(Me.beforNoMust5)
        Me.GroupBox18.Controls.Add(Me.beforMust5)
        Me.GroupBox18.Controls.Add(Me.befortxtstop5)
        Me.GroupBox18.Controls.Add(Me.befortxtstart5)
        Me.GroupBox18.Controls.Add(Me.beforOTcheck5)
        Me.GroupBox18.Location = New System.Drawing.Point(22, 19)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(205, 117)
        Me.GroupBox18.TabIndex = 15
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "OT ก่อนเลิกงาน"
        '
        'beforTimeStop5
        '
        Me.beforTimeStop5.BackColor = System.Drawing.Color.White
        Me.beforTimeStop5.Location = New System.Drawing.Point(80, 57)
        Me.beforTimeStop5.Name = "beforTimeStop5"
        Me.beforTimeStop5.ReadOnly = True
        Me.beforTimeStop5.Size = New System.Drawing.Size(79, 20)
        Me.beforTimeStop5.TabIndex = 11
        '
        'beforTimeStart5
        '
        Me.beforTimeStart5.BackColor = System.Drawing.Color.White
        Me.beforTimeStart5.Location = New System.Drawing.Point(80, 36)
        Me.beforTimeStart5.Name = "beforTimeStart5"
        Me.beforTimeStart5.ReadOnly = True
        Me.beforTimeStart5.Size = New System.Drawing.Size(79, 20)
        Me.beforTimeStart5.TabIndex = 10
        '
        'beforNoMust5
        '
        Me.beforNoMust5.Checked = True
        Me.beforNoMust5.Enabled = False
        Me.beforNoMust5.Location = New System.Drawing.Point(7, 97)
        Me.beforNoMust5.Name = "beforNoMust5"
        Me.beforNoMust5.Size = New System.Drawing.Size(186, 17)
        Me.beforNoMust5.TabIndex = 6
        Me.beforNoMust5.TabStop = True
        Me.beforNoMust5.Text = "ไม่ต้องลงเวลา เข้า/ออก ก่อนทำงาน"
        Me.beforNoMust5.UseVisualStyleBackColor = True
        '
        'beforMust5
        '
        Me.beforMust5.Enabled = False
        Me.beforMust5.Location = New System.Drawing.Point(7, 80)
        Me.beforMust5.Name = "beforMust5"
        Me.beforMust5.Size = New System.Drawing.Size(194, 17)
        Me.beforMust5.TabIndex = 5
        Me.beforMust5.Text = "บังคับให้ลงเวลา เข้า/ออก ก่อนทำงาน"
        Me.beforMust5.UseVisualStyleBackColor = True
        '
        'befortxtstop5
        '
        Me.befortxtstop5.AutoSize = True
        Me.befortxtstop5.Location = New System.Drawing.Point(34, 57)
        Me.befortxtstop5.Name = "befortxtstop5"
        Me.befortxtstop5.Size = New System.Drawing.Size(34, 13)
        Me.befortxtstop5.TabIndex = 4
        Me.befortxtstop5.Text = "สิ้นสุด"
        '
        'befortxtstart5
        '
        Me.befortxtstart5.AutoSize = True
        Me.befortxtstart5.Location = New System.Drawing.Point(34, 36)
        Me.befortxtstart5.Name = "befortxtstart5"
        Me.befortxtstart5.Size = New System.Drawing.Size(40, 13)
        Me.befortxtstart5.TabIndex = 3
        Me.befortxtstart5.Text = "เริ่มต้น"
        '
        'beforOTcheck5
        '
        Me.beforOTcheck5.AutoSize = True
        Me.beforOTcheck5.Location = New System.Drawing.Point(7, 20)
        Me.beforOTcheck5.Name = "beforOTcheck5"
        Me.beforOTcheck5.Size = New System.Drawing.Size(146, 17)
        Me.beforOTcheck5.TabIndex = 0
        Me.beforOTcheck5.Text = "ทำงานล่วงเวลาก่อนทำงาน"
        Me.beforOTcheck5.UseVisualStyleBackColor = True
        '
        'TabPage7
        '
        Me.TabPage7.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.TabPage7.Controls.Add(Me.GroupBox17)
        Me.TabPage7.Controls.Add(Me.GroupBox19)
        Me.TabPage7.Controls.Add(Me.GroupBox20)
        Me.TabPage7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TabPage7.Location = New System.Drawing.Point(4, 25)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(821, 216)
        Me.TabPage7.TabIndex = 9
        Me.TabPage7.Text = "วันเสาร์ (หยุดงานปกติ)"
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.T6)
        Me.GroupBox17.Controls.Add(Me.bTcancel6)
        Me.GroupBox17.Controls.Add(Me.bTok6)
        Me.GroupBox17.Location = New System.Drawing.Point(229, 19)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(253, 141)
        Me.GroupBox17.TabIndex = 17
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "ช่วงเวลาทำงาน"
        '
        'T6
        '
        Me.T6.AllowUserToAddRows = False
        Me.T6.AllowUserToResizeColumns = False
        Me.T6.AllowUserToResizeRows = False
        Me.T6.BackgroundColor = System.Drawing.Color.White
        Me.T6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle28.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle28.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle28.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle28.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle28.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.T6.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle28
        Me.T6.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.T6.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn31})
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.T6.DefaultCellStyle = DataGridViewCellStyle10
        Me.T6.Dock = System.Windows.Forms.DockStyle.Top
        Me.T6.EnableHeadersVisualStyles = False
        Me.T6.GridColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.T6.Location = New System.Drawing.Point(3, 16)
        Me.T6.Name = "T6"
        Me.T6.ReadOnly = True
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle21.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle21.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle21.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle21.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.T6.RowHeadersDefaultCellStyle = DataGridViewCellStyle21
        Me.T6.RowHeadersVisible = False
        Me.T6.RowHeadersWidth = 15
        DataGridViewCellStyle25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.T6.RowsDefaultCellStyle = DataGridViewCellStyle25
        Me.T6.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.T6.Size = New System.Drawing.Size(247, 121)
        Me.T6.TabIndex = 7
        '
        'DataGridViewTextBoxColumn1
        '
        DataGridViewCellStyle19.Format = "t"
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle19
        Me.DataGridViewTextBoxColumn1.HeaderText = "เวลาเริ่มต้น"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn2
        '
        DataGridViewCellStyle24.Format = "t"
        DataGridViewCellStyle24.NullValue = Nothing
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle24
        Me.DataGridViewTextBoxColumn2.HeaderText = "เวลาสิ้นสุด"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.HeaderText = ""
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.ReadOnly = True
        Me.DataGridViewTextBoxColumn31.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn31.Visible = False
        '
        'bTcancel6
        '
        Me.bTcancel6.Location = New System.Drawing.Point(88, 142)
        Me.bTcancel6.Name = "bTcancel6"
        Me.bTcancel6.Size = New System.Drawing.Size(75, 23)
        Me.bTcancel6.TabIndex = 6
        Me.bTcancel6.Text = "ยกเลิก"
        Me.bTcancel6.UseVisualStyleBackColor = True
        '
        'bTok6
        '
        Me.bTok6.Location = New System.Drawing.Point(7, 142)
        Me.bTok6.Name = "bTok6"
        Me.bTok6.Size = New System.Drawing.Size(75, 23)
        Me.bTok6.TabIndex = 5
        Me.bTok6.Text = "เพิ่มเวลา"
        Me.bTok6.UseVisualStyleBackColor = True
        '
        'GroupBox19
        '
        Me.GroupBox19.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox19.Controls.Add(Me.afterTimeStop6)
        Me.GroupBox19.Controls.Add(Me.afterTimeStart6)
        Me.GroupBox19.Controls.Add(Me.afterNoMust6)
        Me.GroupBox19.Controls.Add(Me.afterMust6)
        Me.GroupBox19.Controls.Add(Me.aftertxtstop6)
        Me.GroupBox19.Controls.Add(Me.aftertxtstart6)
        Me.GroupBox19.Controls.Add(Me.afterOTcheck6)
        Me.GroupBox19.Location = New System.Drawing.Point(488, 19)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(205, 117)
        Me.GroupBox19.TabIndex = 16
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "OT หลังเลิกงาน"
        '
        'afterTimeStop6
        '
        Me.afterTimeStop6.BackColor = System.Drawing.Color.White
        Me.afterTimeStop6.Location = New System.Drawing.Point(81, 57)
        Me.afterTimeStop6.Name = "afterTimeStop6"
        Me.afterTimeStop6.ReadOnly = True
        Me.afterTimeStop6.Size = New System.Drawing.Size(75, 20)
        Me.afterTimeStop6.TabIndex = 13
        '
        'afterTimeStart6
        '
        Me.afterTimeStart6.BackColor = System.Drawing.Color.White
        Me.afterTimeStart6.Location = New System.Drawing.Point(81, 34)
        Me.afterTimeStart6.Name = "afterTimeStart6"
        Me.afterTimeStart6.ReadOnly = True
        Me.afterTimeStart6.Size = New System.Drawing.Size(75, 20)
        Me.afterTimeStart6.TabIndex = 12
        '
        'afterNoMust6
        '
        Me.afterNoMust6.AutoSize = True
        Me.afterNoMust6.Checked = True
        Me.afterNoMust6.Location = New System.Drawing.Point(7, 97)
        Me.afterNoMust6.Name = "afterNoMust6"
        Me.afterNoMust6.Size = New System.Drawing.Size(186, 17)
        Me.afterNoMust6.TabIndex = 6
        Me.afterNoMust6.TabStop = True
        Me.afterNoMust6.Text = "ไม่ต้องลงเวลา เข้า/ออก ก่อนทำงาน"
        Me.afterNoMust6.UseVisualStyleBackColor = True
        '
        'afterMust6
        '
        Me.afterMust6.AutoSize = True
        Me.afterMust6.Location = New System.Drawing.Point(7, 80)
        Me.afterMust6.Name = "afterMust6"
        Me.afterMust6.Size = New System.Drawing.Size(194, 17)
        Me.afterMust6.TabIndex = 5
        Me.afterMust6.Text = "บังคับให้ลงเวลา เข้า/ออก ก่อนทำงาน"
        Me.afterMust6.UseVisualStyleBackColor = True
        '
        'aftertxtstop6
        '
        Me.aftertxtstop6.AutoSize = True
        Me.aftertxtstop6.Location = New System.Drawing.Point(34, 57)
        Me.aftertxtstop6.Name = "aftertxtstop6"
        Me.aftertxtstop6.Size = New System.Drawing.Size(34, 13)
        Me.aftertxtstop6.TabIndex = 4
        Me.aftertxtstop6.Text = "สิ้นสุด"
        '
        'aftertxtstart6
        '
        Me.aftertxtstart6.AutoSize = True
        Me.aftertxtstart6.Location = New System.Drawing.Point(34, 36)
        Me.aftertxtstart6.Name = "aftertxtstart6"
        Me.aftertxtstart6.Size = New System.Drawing.Size(40, 13)
        Me.aftertxtstart6.TabIndex = 3
        Me.aftertxtstart6.Text = "เริ่มต้น"
        '
        'afterOTcheck6
        '
        Me.afterOTcheck6.AutoSize = True
        Me.afterOTcheck6.Location = New System.Drawing.Point(7, 20)
        Me.afterOTcheck6.Name = "afterOTcheck6"
        Me.afterOTcheck6.Size = New System.Drawing.Size(149, 17)
        Me.afterOTcheck6.TabIndex = 0
        Me.afterOTcheck6.Text = "ทำงานล่วงเวลาหลังเลิกงาน"
        Me.afterOTcheck6.UseVisualStyleBackColor = True
        '
        'GroupBox20
        '
        Me.GroupBox20.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox20.Controls.Add(Me.beforTimeStop6)
        Me.GroupBox20.Controls.Add(Me.beforTimeStart6)
        Me.GroupBox20.Controls.Add(Me.beforNoMust6)
        Me.GroupBox20.Controls.Add(Me.beforMust6)
        Me.GroupBox20.Controls.Add(Me.befortxtstop6)
        Me.GroupBox20.Controls.Add(Me.befortxtstart6)
        Me.GroupBox20.Controls.Add(Me.beforOTcheck6)
        Me.GroupBox20.Location = New System.Drawing.Point(22, 19)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(205, 117)
        Me.GroupBox20.TabIndex = 15
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "OT ก่อนเลิกงาน"
        '
        'beforTimeStop6
        '
        Me.beforTimeStop6.BackColor = System.Drawing.Color.White
        Me.beforTimeStop6.Location = New System.Drawing.Point(80, 57)
        Me.beforTimeStop6.Name = "beforTimeStop6"
        Me.beforTimeStop6.ReadOnly = True
        Me.beforTimeStop6.Size = New System.Drawing.Size(73, 20)
        Me.beforTimeStop6.TabIndex = 11
        '
        'beforTimeStart6
        '
        Me.beforTimeStart6.BackColor = System.Drawing.Color.White
        Me.beforTimeStart6.Location = New System.Drawing.Point(80, 35)
        Me.beforTimeStart6.Name = "beforTimeStart6"
        Me.beforTimeStart6.ReadOnly = True
        Me.beforTimeStart6.Size = New System.Drawing.Size(73, 20)
        Me.beforTimeStart6.TabIndex = 10
        '
        'beforNoMust6
        '
        Me.beforNoMust6.AutoSize = True
        Me.beforNoMust6.Checked = True
        Me.beforNoMust6.Location = New System.Drawing.Point(7, 97)
        Me.beforNoMust6.Name = "beforNoMust6"
        Me.beforNoMust6.Size = New System.Drawing.Size(186, 17)
        Me.beforNoMust6.TabIndex = 6
        Me.beforNoMust6.TabStop = True
        Me.beforNoMust6.Text = "ไม่ต้องลงเวลา เข้า/ออก ก่อนทำงาน"
        Me.beforNoMust6.UseVisualStyleBackColor = True
        '
        'beforMust6
        '
        Me.beforMust6.AutoSize = True
        Me.beforMust6.Location = New System.Drawing.Point(7, 80)
        Me.beforMust6.Name = "beforMust6"
        Me.beforMust6.Size = New System.Drawing.Size(194, 17)
        Me.beforMust6.TabIndex = 5
        Me.beforMust6.Text = "บังคับให้ลงเวลา เข้า/ออก ก่อนทำงาน"
        Me.beforMust6.UseVisualStyleBackColor = True
        '
        'befortxtstop6
        '
        Me.befortxtstop6.AutoSize = True
        Me.befortxtstop6.Location = New System.Drawing.Point(34, 57)
        Me.befortxtstop6.Name = "befortxtstop6"
        Me.befortxtstop6.Size = New System.Drawing.Size(34, 13)
        Me.befortxtstop6.TabIndex = 4
        Me.befortxtstop6.Text = "สิ้นสุด"
        '
        'befortxtstart6
        '
        Me.befortxtstart6.AutoSize = True
        Me.befortxtstart6.Location = New System.Drawing.Point(34, 36)
        Me.befortxtstart6.Name = "befortxtstart6"
        Me.befortxtstart6.Size = New System.Drawing.Size(40, 13)
        Me.befortxtstart6.TabIndex = 3
        Me.befortxtstart6.Text = "เริ่มต้น"
        '
        'beforOTcheck6
        '
        Me.beforOTcheck6.AutoSize = True
        Me.beforOTcheck6.Location = New System.Drawing.Point(7, 20)
        Me.beforOTcheck6.Name = "beforOTcheck6"
        Me.beforOTcheck6.Size = New System.Drawing.Size(146, 17)
        Me.beforOTcheck6.TabIndex = 0
        Me.beforOTcheck6.Text = "ทำงานล่วงเวลาก่อนทำงาน"
        Me.beforOTcheck6.UseVisualStyleBackColor = True
        '
        'TabPage8
        '
        Me.TabPage8.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.TabPage8.Controls.Add(Me.GroupBox21)
        Me.TabPage8.Controls.Add(Me.GroupBox22)
        Me.TabPage8.Controls.Add(Me.GroupBox23)
        Me.TabPage8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TabPage8.Location = New System.Drawing.Point(4, 25)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(821, 216)
        Me.TabPage8.TabIndex = 10
        Me.TabPage8.Text = "วันอาทิตย์ (หยุดงานปกติ)"
        '
        'GroupBox21
        '
        Me.GroupBox21.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox21.Controls.Add(Me.afterTimeStop7)
        Me.GroupBox21.Controls.Add(Me.afterTimeStart7)
        Me.GroupBox21.Controls.Add(Me.afterNoMust7)
        Me.GroupBox21.Controls.Add(Me.afterMust7)
        Me.GroupBox21.Controls.Add(Me.aftertxtstop7)
        Me.GroupBox21.Controls.Add(Me.aftertxtstart7)
        Me.GroupBox21.Controls.Add(Me.afterOTcheck7)
        Me.GroupBox21.Location = New System.Drawing.Point(488, 19)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(205, 117)
        Me.GroupBox21.TabIndex = 16
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "OT หลังเลิกงาน"
        '
        'afterTimeStop7
        '
        Me.afterTimeStop7.BackColor = System.Drawing.Color.White
        Me.afterTimeStop7.Location = New System.Drawing.Point(80, 57)
        Me.afterTimeStop7.Name = "afterTimeStop7"
        Me.afterTimeStop7.ReadOnly = True
        Me.afterTimeStop7.Size = New System.Drawing.Size(76, 20)
        Me.afterTimeStop7.TabIndex = 11
        '
        'afterTimeStart7
        '
        Me.afterTimeStart7.BackColor = System.Drawing.Color.White
        Me.afterTimeStart7.Location = New System.Drawing.Point(80, 34)
        Me.afterTimeStart7.Name = "afterTimeStart7"
        Me.afterTimeStart7.ReadOnly = True
        Me.afterTimeStart7.Size = New System.Drawing.Size(76, 20)
        Me.afterTimeStart7.TabIndex = 10
        '
        'afterNoMust7
        '
        Me.afterNoMust7.AutoSize = True
        Me.afterNoMust7.Checked = True
        Me.afterNoMust7.Location = New System.Drawing.Point(7, 97)
        Me.afterNoMust7.Name = "afterNoMust7"
        Me.afterNoMust7.Size = New System.Drawing.Size(186, 17)
        Me.afterNoMust7.TabIndex = 6
        Me.afterNoMust7.TabStop = True
        Me.afterNoMust7.Text = "ไม่ต้องลงเวลา เข้า/ออก ก่อนทำงาน"
        Me.afterNoMust7.UseVisualStyleBackColor = True
        '
        'afterMust7
        '
        Me.afterMust7.AutoSize = True
        Me.afterMust7.Location = New System.Drawing.Point(7, 80)
        Me.afterMust7.Name = "afterMust7"
        Me.afterMust7.Size = New System.Drawing.Size(194, 17)
        Me.afterMust7.TabIndex = 5
        Me.afterMust7.Text = "บังคับให้ลงเวลา เข้า/ออก ก่อนทำงาน"
        Me.afterMust7.UseVisualStyleBackColor = True
        '
        'aftertxtstop7
        '
        Me.aftertxtstop7.AutoSize = True
        Me.aftertxtstop7.Location = New System.Drawing.Point(34, 57)
        Me.aftertxtstop7.Name = "aftertxtstop7"
        Me.aftertxtstop7.Size = New System.Drawing.Size(34, 13)
        Me.aftertxtstop7.TabIndex = 4
        Me.aftertxtstop7.Text = "สิ้นสุด"
        '
        'aftertxtstart7
        '
        Me.aftertxtstart7.AutoSize = True
        Me.aftertxtstart7.Location = New System.Drawing.Point(34, 36)
        Me.aftertxtstart7.Name = "aftertxtstart7"
        Me.aftertxtstart7.Size = New System.Drawing.Size(40, 13)
        Me.aftertxtstart7.TabIndex = 3
        Me.aftertxtstart7.Text = "เริ่มต้น"
        '
        'afterOTcheck7
        '
        Me.afterOTcheck7.AutoSize = True
        Me.afterOTcheck7.Location = New System.Drawing.Point(7, 20)
        Me.afterOTcheck7.Name = "afterOTcheck7"
        Me.afterOTcheck7.Size = New System.Drawing.Size(149, 17)
        Me.afterOTcheck7.TabIndex = 0
        Me.afterOTcheck7.Text = "ทำงานล่วงเวลาหลังเลิกงาน"
        Me.afterOTcheck7.UseVisualStyleBackColor = True
        '
        'GroupBox22
        '
        Me.GroupBox22.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox22.Controls.Add(Me.beforTimeStop7)
        Me.GroupBox22.Controls.Add(Me.beforTimeStart7)
        Me.GroupBox22.Controls.Add(Me.beforNoMust7)
        Me.GroupBox22.Controls.Add(Me.beforMust7)
        Me.GroupBox22.Controls.Add(Me.befortxtstop7)
        Me.GroupBox22.Controls.Add(Me.befortxtstart7)
        Me.GroupBox22.Controls.Add(Me.beforOTcheck7)
        Me.GroupBox22.Location = New System.Drawing.Point(22, 19)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(203, 117)
        Me.GroupBox22.TabIndex = 15
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "OT ก่อนเลิกงาน"
        '
        'beforTimeStop7
        '
        Me.beforTimeStop7.BackColor = System.Drawing.Color.White
        Me.beforTimeStop7.Location = New System.Drawing.Point(81, 56)
        Me.beforTimeStop7.Name = "beforTimeStop7"
        Me.beforTimeStop7.ReadOnly = True
        Me.beforTimeStop7.Size = New System.Drawing.Size(72, 20)
        Me.beforTimeStop7.TabIndex = 11
        '
        'beforTimeStart7
        '
        Me.beforTimeStart7.BackColor = System.Drawing.Color.White
        Me.beforTimeStart7.Location = New System.Drawing.Point(81, 35)
        Me.beforTimeStart7.Name = "beforTimeStart7"
        Me.beforTimeStart7.ReadOnly = True
        Me.beforTimeStart7.Size = New System.Drawing.Size(72, 20)
        Me.beforTimeStart7.TabIndex = 10
        '
        'beforNoMust7
        '
        Me.beforNoMust7.AutoSize = True
        Me.beforNoMust7.Checked = True
        Me.beforNoMust7.Location = New System.Drawing.Point(7, 97)
        Me.beforNoMust7.Name = "beforNoMust7"
        Me.beforNoMust7.Size = New System.Drawing.Size(186, 17)
        Me.beforNoMust7.TabIndex = 6
        Me.beforNoMust7.TabStop = True
        Me.beforNoMust7.Text = "ไม่ต้องลงเวลา เข้า/ออก ก่อนทำงาน"
        Me.beforNoMust7.UseVisualStyleBackColor = True
        '
        'beforMust7
        '
        Me.beforMust7.AutoSize = True
        Me.beforMust7.Location = New System.Drawing.Point(7, 80)
        Me.beforMust7.Name = "beforMust7"
        Me.beforMust7.Size = New System.Drawing.Size(194, 17)
        Me.beforMust7.TabIndex = 5
        Me.beforMust7.Text = "บังคับให้ลงเวลา เข้า/ออก ก่อนทำงาน"
        Me.beforMust7.UseVisualStyleBackColor = True
        '
        'befortxtstop7
        '
        Me.befortxtstop7.AutoSize = True
        Me.befortxtstop7.Location = New System.Drawing.Point(34, 57)
        Me.befortxtstop7.Name = "befortxtstop7"
        Me.befortxtstop7.Size = New System.Drawing.Size(34, 13)
        Me.befortxtstop7.TabIndex = 4
        Me.befortxtstop7.Text = "สิ้นสุด"
        '
        'befortxtstart7
        '
        Me.befortxtstart7.AutoSize = True
        Me.befortxtstart7.Location = New System.Drawing.Point(34, 36)
        Me.befortxtstart7.Name = "befortxtstart7"
        Me.befortxtstart7.Size = New System.Drawing.Size(40, 13)
        Me.befortxtstart7.TabIndex = 3
        Me.befortxtstart7.Text = "เริ่มต้น"
        '
        'beforOTcheck7
        '
        Me.beforOTcheck7.AutoSize = True
        Me.beforOTcheck7.Location = New System.Drawing.Point(7, 20)
        Me.beforOTcheck7.Name = "beforOTcheck7"
        Me.beforOTcheck7.Size = New System.Drawing.Size(146, 17)
        Me.beforOTcheck7.TabIndex = 0
        Me.beforOTcheck7.Text = "ทำงานล่วงเวลาก่อนทำงาน"
        Me.beforOTcheck7.UseVisualStyleBackColor = True
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.T7)
        Me.GroupBox23.Controls.Add(Me.bTcancel7)
        Me.GroupBox23.Controls.Add(Me.bTok7)
        Me.GroupBox23.Location = New System.Drawing.Point(229, 19)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(253, 142)
        Me.GroupBox23.TabIndex = 14
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "ช่วงเวลาทำงาน"
        '
        'T7
        '
        Me.T7.AllowUserToAddRows = False
        Me.T7.AllowUserToResizeColumns = False
        Me.T7.AllowUserToResizeRows = False
        Me.T7.BackgroundColor = System.Drawing.Color.White
        Me.T7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle39.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle39.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle39.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle39.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle39.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.T7.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle39
        Me.T7.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.T7.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn33})
        DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle40.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle40.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle40.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle40.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle40.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.T7.DefaultCellStyle = DataGridViewCellStyle40
        Me.T7.Dock = System.Windows.Forms.DockStyle.Top
        Me.T7.EnableHeadersVisualStyles = False
        Me.T7.GridColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.T7.Location = New System.Drawing.Point(3, 16)
        Me.T7.Name = "T7"
        Me.T7.ReadOnly = True
        DataGridViewCellStyle41.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle41.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle41.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle41.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle41.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle41.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.T7.RowHeadersDefaultCellStyle = DataGridViewCellStyle41
        Me.T7.RowHeadersVisible = False
        Me.T7.RowHeadersWidth = 15
        DataGridViewCellStyle27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.T7.RowsDefaultCellStyle = DataGridViewCellStyle27
        Me.T7.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.T7.Size = New System.Drawing.Size(247, 121)
        Me.T7.TabIndex = 7
        '
        'DataGridViewTextBoxColumn19
        '
        DataGridViewCellStyle29.Format = "t"
        Me.DataGridViewTextBoxColumn19.DefaultCellStyle = DataGridViewCellStyle29
        Me.DataGridViewTextBoxColumn19.HeaderText = "เวลาเริ่มต้น"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        Me.DataGridViewTextBoxColumn19.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn20
        '
        DataGridViewCellStyle31.Format = "t"
        Me.DataGridViewTextBoxColumn20.DefaultCellStyle = DataGridViewCellStyle31
        Me.DataGridViewTextBoxColumn20.HeaderText = "เวลาสิ้นสุด"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        Me.DataGridViewTextBoxColumn20.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.HeaderText = ""
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.ReadOnly = True
        Me.DataGridViewTextBoxColumn33.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn33.Visible = False
        '
        'bTcancel7
        '
        Me.bTcancel7.Location = New System.Drawing.Point(88, 142)
        Me.bTcancel7.Name = "bTcancel7"
        Me.bTcancel7.Size = New System.Drawing.Size(75, 23)
        Me.bTcancel7.TabIndex = 6
        Me.bTcancel7.Text = "ยกเลิก"
        Me.bTcancel7.UseVisualStyleBackColor = True
        '
        'bTok7
        '
        Me.bTok7.Location = New System.Drawing.Point(7, 142)
        Me.bTok7.Name = "bTok7"
        Me.bTok7.Size = New System.Drawing.Size(75, 23)
        Me.bTok7.TabIndex = 5
        Me.bTok7.Text = "เพิ่มเวลา"
        Me.bTok7.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.DataGridView3)
        Me.GroupBox4.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(396, 140)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "ช่วงเวลาทำงาน"
        '
        'DataGridView3
        '
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.AllowUserToDeleteRows = False
        Me.DataGridView3.AllowUserToResizeColumns = False
        Me.DataGridView3.AllowUserToResizeRows = False
        Me.DataGridView3.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView3.GridColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.DataGridView3.Location = New System.Drawing.Point(3, 16)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.ReadOnly = True
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle32.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle32.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle32.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle32.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle32.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView3.RowHeadersDefaultCellStyle = DataGridViewCellStyle32
        Me.DataGridView3.RowHeadersVisible = False
        Me.DataGridView3.RowHeadersWidth = 15
        DataGridViewCellStyle33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.DataGridView3.RowsDefaultCellStyle = DataGridViewCellStyle33
        Me.DataGridView3.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView3.Size = New System.Drawing.Size(390, 121)
        Me.DataGridView3.TabIndex = 3
        '
        'imagesLarge
        '
        Me.imagesLarge.ImageStream = CType(resources.GetObject("imagesLarge.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imagesLarge.TransparentColor = System.Drawing.Color.Transparent
        Me.imagesLarge.Images.SetKeyName(0, "iconworker.png")
        Me.imagesLarge.Images.SetKeyName(1, "1.png")
        Me.imagesLarge.Images.SetKeyName(2, "2.png")
        Me.imagesLarge.Images.SetKeyName(3, "3.png")
        '
        'frm_Table
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(812, 555)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.ToolStrip2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frm_Table"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "ตั้งกะการทำงาน"
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.Tab3.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.T1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        CType(Me.T2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        CType(Me.T3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        CType(Me.T4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.GroupBox15.ResumeLayout(False)
        CType(Me.T5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.GroupBox17.ResumeLayout(False)
        CType(Me.T6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        Me.GroupBox23.ResumeLayout(False)
        CType(Me.T7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
