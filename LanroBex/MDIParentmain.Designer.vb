<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MDIParentmain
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.mnuScreens = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHome = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuAddtime = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuExportText = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTable = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTableshift = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuOptionshift = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuMachine = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuScreens})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1024, 24)
        Me.MenuStrip1.TabIndex = 0
        '
        'mnuScreens
        '
        Me.mnuScreens.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuHome, Me.mnuAddtime, Me.mnuExportText, Me.mnuTable, Me.mnuTableshift, Me.mnuOptionshift, Me.mnuMachine})
        Me.mnuScreens.Name = "mnuScreens"
        Me.mnuScreens.Size = New System.Drawing.Size(60, 20)
        Me.mnuScreens.Text = "หน้าจอ"
        '
        'mnuHome
        '
        Me.mnuHome.Name = "mnuHome"
        Me.mnuHome.Size = New System.Drawing.Size(180, 22)
        Me.mnuHome.Text = "Home"
        '
        'mnuAddtime
        '
        Me.mnuAddtime.Name = "mnuAddtime"
        Me.mnuAddtime.Size = New System.Drawing.Size(180, 22)
        Me.mnuAddtime.Text = "ลืมลงเวลา เข้า/ออก"
        '
        'mnuExportText
        '
        Me.mnuExportText.Name = "mnuExportText"
        Me.mnuExportText.Size = New System.Drawing.Size(180, 22)
        Me.mnuExportText.Text = "Export Text"
        '
        'mnuTable
        '
        Me.mnuTable.Name = "mnuTable"
        Me.mnuTable.Size = New System.Drawing.Size(180, 22)
        Me.mnuTable.Text = "ตั้งกะการทำงาน"
        '
        'mnuTableshift
        '
        Me.mnuTableshift.Name = "mnuTableshift"
        Me.mnuTableshift.Size = New System.Drawing.Size(180, 22)
        Me.mnuTableshift.Text = "เพิ่มระยะเวลาเวรการทำงาน"
        '
        'mnuOptionshift
        '
        Me.mnuOptionshift.Name = "mnuOptionshift"
        Me.mnuOptionshift.Size = New System.Drawing.Size(180, 22)
        Me.mnuOptionshift.Text = "Schedule of shift work"
        'mnuMachine
        '
        Me.mnuMachine.Name = "mnuMachine"
        Me.mnuMachine.Size = New System.Drawing.Size(180, 22)
        Me.mnuMachine.Text = "เครื่องบันทึกเวลา"
        '
        'MDIParentmain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1024, 700)
        Me.Controls.Add(Me.MenuStrip1)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "MDIParentmain"
        Me.Text = "LanroBex"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuScreens As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHome As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAddtime As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuExportText As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTable As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTableshift As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuOptionshift As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuMachine As System.Windows.Forms.ToolStripMenuItem

End Class
