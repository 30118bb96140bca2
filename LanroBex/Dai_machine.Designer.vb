<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dai_machine
    Inherits System.Windows.Forms.Form

    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.txtIP = New System.Windows.Forms.TextBox()
        Me.txtPort = New System.Windows.Forms.TextBox()
        Me.txtNum = New System.Windows.Forms.TextBox()
        Me.cmbType = New System.Windows.Forms.ComboBox()
        Me.txtIDSub = New System.Windows.Forms.TextBox()
        Me.btOK = New System.Windows.Forms.Button()
        Me.btCancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1 to Label6, the boxes beside them
        '
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Size = New System.Drawing.Size(100, 20)
        Me.Label1.Text = "ชื่อ"
        Me.Label2.Location = New System.Drawing.Point(12, 41)
        Me.Label2.Size = New System.Drawing.Size(100, 20)
        Me.Label2.Text = "หมายเลข IP"
        Me.Label3.Location = New System.Drawing.Point(12, 67)
        Me.Label3.Size = New System.Drawing.Size(100, 20)
        Me.Label3.Text = "หมายเลขพอต์"
        Me.Label4.Location = New System.Drawing.Point(12, 93)
        Me.Label4.Size = New System.Drawing.Size(100, 20)
        Me.Label4.Text = "หมายเลขเครื่อง"
        Me.Label5.Location = New System.Drawing.Point(12, 119)
        Me.Label5.Size = New System.Drawing.Size(100, 20)
        Me.Label5.Text = "ประเภท"
        Me.Label6.Location = New System.Drawing.Point(12, 145)
        Me.Label6.Size = New System.Drawing.Size(100, 20)
        Me.Label6.Text = "ID Sub"
        Me.txtName.Location = New System.Drawing.Point(118, 12)
        Me.txtName.Size = New System.Drawing.Size(160, 20)
        Me.txtIP.Location = New System.Drawing.Point(118, 38)
        Me.txtIP.Size = New System.Drawing.Size(160, 20)
        Me.txtPort.Location = New System.Drawing.Point(118, 64)
        Me.txtPort.Size = New System.Drawing.Size(160, 20)
        Me.txtNum.Location = New System.Drawing.Point(118, 90)
        Me.txtNum.Size = New System.Drawing.Size(160, 20)
        Me.cmbType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbType.Location = New System.Drawing.Point(118, 116)
        Me.cmbType.Size = New System.Drawing.Size(160, 21)
        Me.txtIDSub.Location = New System.Drawing.Point(118, 142)
        Me.txtIDSub.Size = New System.Drawing.Size(160, 20)
        '
        'btOK
        '
        Me.btOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btOK.Location = New System.Drawing.Point(118, 175)
        Me.btOK.Size = New System.Drawing.Size(75, 25)
        Me.btOK.Text = "บันทึกข้อมูล"
        '
        'btCancel
        '
        Me.btCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btCancel.Location = New System.Drawing.Point(203, 175)
        Me.btCancel.Size = New System.Drawing.Size(75, 25)
        Me.btCancel.Text = "ยกเลิก"
        '
        'Dai_machine
        '
        Me.AcceptButton = Me.btOK
        Me.CancelButton = Me.btCancel
        Me.ClientSize = New System.Drawing.Size(294, 212)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.Label2, Me.Label3, Me.Label4, Me.Label5, Me.Label6, Me.txtName, Me.txtIP, Me.txtPort, Me.txtNum, Me.cmbType, Me.txtIDSub, Me.btOK, Me.btCancel})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Dai_machine"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "เครื่องบันทึกเวลา"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents txtIP As System.Windows.Forms.TextBox
    Friend WithEvents txtPort As System.Windows.Forms.TextBox
    Friend WithEvents txtNum As System.Windows.Forms.TextBox
    Friend WithEvents cmbType As System.Windows.Forms.ComboBox
    Friend WithEvents txtIDSub As System.Windows.Forms.TextBox
    Friend WithEvents btOK As System.Windows.Forms.Button
    Friend WithEvents btCancel As System.Windows.Forms.Button
End Class
