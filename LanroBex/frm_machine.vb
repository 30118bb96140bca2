''' <summary>
''' The machines screen: the program's time clocks in groups (TreeView1, from MACHINEGROUP and
''' MACHINES), the selected clock's details, and the work on that clock through the SDK of its
''' type: 1 ZKTIME and 5 ZKTIME RBX through zkemkeeper, 2 G6 through the FK_ functions, 3 G8
''' through callGseries8, 4 G2 through the SB100BPC45 control. What a button did, or why it did
''' nothing, is shown in ListBox1.
''' </summary>
Partial Public Class frm_machine
    ''' <summary>
    ''' The zkemkeeper object is shared by both ZKTIME types (1 and 5). OpenMachine connects it to
    ''' the selected clock's IP and port, and CloseMachine disconnects it, so the same object is
    ''' reused for whichever clock is selected.
    ''' </summary>
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents SB100BPC45 As AxSBXPCLib.AxSBXPC
    Friend WithEvents SplitContainer4 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer5 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer6 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer7 As System.Windows.Forms.SplitContainer
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btTimesetting As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btcleareGlog As System.Windows.Forms.Button
    Friend WithEvents btclose As System.Windows.Forms.Button
    Friend WithEvents btconnect As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btdeleteAdmin As System.Windows.Forms.Button
    Friend WithEvents btdownload As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents btdownload1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btdownloadReccord As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btdownloadRecord As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btdownloadfinger As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents bteditmac As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btfUSB As System.Windows.Forms.ToolStripButton
    Friend WithEvents btdeleteAll As System.Windows.Forms.Button
    Friend WithEvents btrestart As System.Windows.Forms.Button
    Friend WithEvents btupload2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents txtconnect As System.Windows.Forms.Label

    Dim axCZKEM1 As zkemkeeper.CZKEM = New zkemkeeper.CZKEMClass
    ''' <summary>
    ''' The MACHINES row of the machine selected in TreeView1, or Nothing.
    ''' </summary>
    Dim mMachine As DataRow

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub frm_machine_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Logs the user and this form's caption (Text) each time the form opens. A failure to
            ' write the log is caught and ignored, so the machine list still loads.
            Call clsConn.InsertSystemLog(My.Settings.USerNameLogin, Text, USerBagLogin)
        Catch ex As Exception

        End Try
        CallMachine()
    End Sub

#Region "Groups and machines in the database"
    ''' <summary>
    ''' Fills TreeView1: a node per group (Tag: GROUPID) holding a node per machine (Tag: its row).
    ''' </summary>
    Private Sub CallMachine()
        ' Both tables are read over one open connection before the tree is touched, so an error in
        ' either query leaves the old tree in place.
        Dim ss As New DataSet
        Dim strConn1 As New OleDb.OleDbConnection(clsConn.strCon)
        strConn1.Open()
        Dim da As New OleDb.OleDbDataAdapter("Select GROUPID, GROUPNAME From MACHINEGROUP Order By GROUPID", strConn1)
        da.Fill(ss, "Groups")
        da = New OleDb.OleDbDataAdapter("Select * From MACHINES Order By MACHINEID", strConn1)
        da.Fill(ss, "Machines")
        strConn1.Close()

        TreeView1.Nodes.Clear()
        ' The old rows go with the old nodes, so the selection is dropped. Until a machine node is
        ' picked again, every button that calls MachineSelected reports txtSelectMachine.
        mMachine = Nothing
        For Each g As DataRow In ss.Tables("Groups").Rows
            Dim groupNode As TreeNode = TreeView1.Nodes.Add(g("GROUPNAME").ToString)
            groupNode.Tag = g("GROUPID")
            ' Each group takes the machine rows whose GROUPID equals its own through a DataTable
            ' filter, so group 2 gets the rows with GROUPID = 2. A machine whose GROUPID matches
            ' no group is left out of the tree.
            For Each m As DataRow In ss.Tables("Machines").Select("GROUPID = " & g("GROUPID").ToString)
                ' The machine node's Tag holds its whole DataRow, which AfterSelect reads back.
                ' Group nodes hold a GROUPID instead, and that is how the two kinds of node are
                ' told apart.
                groupNode.Nodes.Add(m("MachineAlias").ToString).Tag = m
            Next
        Next
        TreeView1.ExpandAll()
    End Sub

    ''' <summary>
    ''' Runs one statement on a connection of its own. The values are bound to the ? marks by
    ''' position, so they must be given in the same order as the ? marks appear in sSql.
    ''' </summary>
    Private Sub ExecuteSql(ByVal sSql As String, ByVal ParamArray values() As Object)
        Dim strConn1 As New OleDb.OleDbConnection(clsConn.strCon)
        strConn1.Open()
        Dim cmd As New OleDb.OleDbCommand(sSql, strConn1)
        For Each value As Object In values
            cmd.Parameters.AddWithValue("?", value)
        Next
        cmd.ExecuteNonQuery()
        strConn1.Close()
    End Sub

    Private Sub TreeView1_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect
        ' A group node's Tag is not a DataRow, so TryCast gives Nothing. The selection is then
        ' cleared and the detail boxes keep the last machine's values.
        mMachine = TryCast(e.Node.Tag, DataRow)
        If mMachine Is Nothing Then Return
        txtName.Text = mMachine("MachineAlias").ToString
        txtIpaddress.Text = mMachine("IP").ToString
        txtport.Text = mMachine("Port").ToString
        txtmachinenum.Text = mMachine("MachineNumber").ToString
        ' MachineType is stored from 1 while MachineTypes is indexed from 0, so type 3 shows
        ' MachineTypes(2).
        txttype.Text = Dai_machine.MachineTypes(CInt(mMachine("MachineType")) - 1)
        txtidsub.Text = mMachine("IDSub").ToString
    End Sub

    ''' <summary>
    ''' The GROUPID of the selected group, or of the selected machine's group; -1 when none.
    ''' </summary>
    Private Function SelectedGroup() As Integer
        Dim node As TreeNode = TreeView1.SelectedNode
        If node Is Nothing Then Return -1
        ' A machine node's Tag is a DataRow, so the GROUPID is taken from its parent group node.
        ' The tree has only two levels, groups and their machines.
        If node.Parent IsNot Nothing Then node = node.Parent
        Return CInt(node.Tag)
    End Function

    Private Function MachineSelected() As Boolean
        ' The missing selection is reported in ListBox1 here, so callers only need to return on
        ' False.
        If mMachine Is Nothing Then ListBox1.Items.Add(txtSelectMachine)
        Return mMachine IsNot Nothing
    End Function

    Private Sub btAddgroup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAddgroup.Click
        Dim sName As String = InputBox(btAddgroup.Text, btAddgroup.Text)
        ' An empty answer adds no group, and an empty answer is also what InputBox returns on
        ' Cancel.
        If sName = "" Then Return
        ExecuteSql("INSERT INTO MACHINEGROUP (GROUPNAME) VALUES (?)", sName)
        CallMachine()
    End Sub

    Private Sub btdeletdData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btdeletdData.Click
        Dim groupId As Integer = SelectedGroup()
        If groupId = -1 Then
            ListBox1.Items.Add(txtSelectGroup)
            Return
        End If
        ' Machines are deleted before their group, so no MACHINES row is left with a GROUPID that
        ' no longer exists.
        ExecuteSql("DELETE FROM MACHINES WHERE GROUPID = ?", groupId)
        ExecuteSql("DELETE FROM MACHINEGROUP WHERE GROUPID = ?", groupId)
        CallMachine()
    End Sub

    Private Sub btAddmachine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAddmachine.Click
        Dim groupId As Integer = SelectedGroup()
        If groupId = -1 Then
            ListBox1.Items.Add(txtSelectGroup)
            Return
        End If
        Dim d As New Dai_machine
        If d.ShowDialog(Me) <> DialogResult.OK Then Return
        ' Port and number go through Val before CInt, so trailing text is dropped and non-numeric
        ' text is stored as 0: "4370x" gives 4370. The type is the combo's 0-based index plus one,
        ' which gives the 1 to 5 that OpenMachine switches on.
        ExecuteSql("INSERT INTO MACHINES (GROUPID, MachineAlias, IP, Port, MachineNumber, MachineType, IDSub) VALUES (?, ?, ?, ?, ?, ?, ?)",
                   groupId, d.txtName.Text, d.txtIP.Text, CInt(Val(d.txtPort.Text)), CInt(Val(d.txtNum.Text)), d.cmbType.SelectedIndex + 1, d.txtIDSub.Text)
        CallMachine()
    End Sub

    Private Sub btEditmachine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btEditmachine.Click
        If Not MachineSelected() Then Return
        Dim d As New Dai_machine
        d.txtName.Text = mMachine("MachineAlias").ToString
        d.txtIP.Text = mMachine("IP").ToString
        d.txtPort.Text = mMachine("Port").ToString
        d.txtNum.Text = mMachine("MachineNumber").ToString
        ' This is the reverse of that mapping: stored type 4 selects combo index 3.
        d.cmbType.SelectedIndex = CInt(mMachine("MachineType")) - 1
        d.txtIDSub.Text = mMachine("IDSub").ToString
        If d.ShowDialog(Me) <> DialogResult.OK Then Return
        ' The row to update is found by the MACHINEID of the row that was selected before the
        ' dialog opened.
        ExecuteSql("UPDATE MACHINES SET MachineAlias = ?, IP = ?, Port = ?, MachineNumber = ?, MachineType = ?, IDSub = ? WHERE MACHINEID = ?",
                   d.txtName.Text, d.txtIP.Text, CInt(Val(d.txtPort.Text)), CInt(Val(d.txtNum.Text)), d.cmbType.SelectedIndex + 1, d.txtIDSub.Text, mMachine("MACHINEID"))
        CallMachine()
    End Sub

    Private Sub btDeletemachine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btDeletemachine.Click
        If Not MachineSelected() Then Return
        ' Only the database row is removed; nothing is sent to the clock.
        ExecuteSql("DELETE FROM MACHINES WHERE MACHINEID = ?", mMachine("MACHINEID"))
        CallMachine()
    End Sub
#End Region

#Region "Work on the selected clock"
    ''' <summary>
    ''' Connects to the selected clock through the SDK of its type. When it does not answer, says so
    ''' in ListBox1 and returns False.
    ''' </summary>
    Private Function OpenMachine() As Boolean
        ' Callers check MachineSelected first, because every line here reads mMachine.
        Dim sIP As String = mMachine("IP").ToString
        Dim mPort As Integer = CInt(mMachine("Port"))
        Dim mMachineNumber As Integer = CInt(mMachine("MachineNumber"))
        Dim connected As Boolean
        ListBox1.Items.Add(txtStateConnectTH & " " & sIP)
        ' A type outside 1 to 5 matches no Case, so connected stays False and the clock is
        ' reported as not answering.
        Select Case CInt(mMachine("MachineType"))
            Case 1, 5
                connected = axCZKEM1.Connect_Net(sIP, mPort)
            Case 2
                connected = ConnectG6(sIP, mMachineNumber, mPort)
            Case 3
                ' ConnectG8 reports success with -1, so its result is compared with -1 instead of
                ' being taken as a Boolean.
                connected = ConnectG8(sIP, mMachineNumber, mPort) = -1
            Case 4
                connected = SB100BPC45.ConnectTcpip(mMachineNumber, sIP, mPort, 0)
        End Select
        ListBox1.Items.Add(If(connected, txtOKConnectTH, txtCheckConnect))
        Return connected
    End Function

    Private Sub CloseMachine()
        ' Picks the SDK by the same MachineType as OpenMachine, so it must run while mMachine
        ' still holds the row that was opened. Type 2 closes nHandleindex, the handle that the
        ' form's FK_ calls use.
        Select Case CInt(mMachine("MachineType"))
            Case 1, 5
                axCZKEM1.Disconnect()
            Case 2
                FK_DisConnect(nHandleindex)
            Case 3
                callGseries8.CloseCommPort()
            Case 4
                SB100BPC45.Disconnect()
        End Select
    End Sub

    ''' <summary>
    ''' Lists the connected clock's users in DataGridView1: number, name and privilege, one row per
    ''' user (the G-series SDKs give a row per enrolment).
    ''' </summary>
    Private Sub CallUserOnMachine()
        ' Runs on the connection OpenMachine opened, so callers open the clock before this and
        ' close it after.
        Dim mMachineNumber As Integer = CInt(mMachine("MachineNumber"))
        Dim mdwEnrollNumber, mdwEMachineNumber, mdwBackupNumber, mdwPrivilege, mdwEnable As Integer
        Dim sName As String = ""
        Dim sPassword As String = ""
        Dim bEnabled As Boolean
        ' Holds the previous entry's user number. For types 2 to 4 the SDK returns one entry per
        ' enrolment, so a row is added only when the number changes from the entry before: entries
        ' 7, 7, 8 give rows for 7 and 8. Two entries of one user that are not next to each other
        ' give two rows.
        Dim lastEnroll As Integer = -1
        ' The grid is cleared first, so a read that returns nothing leaves an empty grid instead
        ' of the last clock's users.
        DataGridView1.Rows.Clear()
        Select Case CInt(mMachine("MachineType"))
            Case 1, 5
                axCZKEM1.ReadAllUserID(mMachineNumber)
                ' Reads one user per call; the loop ends at the first False.
                While axCZKEM1.GetAllUserInfo(mMachineNumber, mdwEnrollNumber, sName, sPassword, mdwPrivilege, bEnabled)
                    DataGridView1.Rows.Add(mdwEnrollNumber, sName, mdwPrivilege)
                End While
            Case 2
                FK_ReadAllUserID(nHandleindex)
                ' The loop stops at the first result other than RUN_SUCCESS, whether that means
                ' the end of the list or an error.
                While FK_GetAllUserID(nHandleindex, mdwEnrollNumber, mdwBackupNumber, mdwPrivilege, mdwEnable) = FK_ENUMERRORCODE.RUN_SUCCESS
                    If mdwEnrollNumber <> lastEnroll Then
                        ' The name is fetched once per user, for the first of its entries.
                        FK_GetUserName(nHandleindex, mdwEnrollNumber, sName)
                        DataGridView1.Rows.Add(mdwEnrollNumber, sName, mdwPrivilege)
                    End If
                    lastEnroll = mdwEnrollNumber
                End While
            Case 3
                callGseries8.ReadAllUserID(mMachineNumber)
                While callGseries8.GetAllUserID(mMachineNumber, mdwEnrollNumber, mdwEMachineNumber, mdwBackupNumber, mdwPrivilege, mdwEnable)
                    If mdwEnrollNumber <> lastEnroll Then
                        callGseries8.GetUserName(0, mMachineNumber, mdwEnrollNumber, mMachineNumber, sName)
                        DataGridView1.Rows.Add(mdwEnrollNumber, sName, mdwPrivilege)
                    End If
                    lastEnroll = mdwEnrollNumber
                End While
            Case 4
                SB100BPC45.ReadAllUserID(mMachineNumber)
                While SB100BPC45.GetAllUserID(mMachineNumber, mdwEnrollNumber, mdwEMachineNumber, mdwBackupNumber, mdwPrivilege, mdwEnable)
                    If mdwEnrollNumber <> lastEnroll Then
                        SB100BPC45.GetUserName(mMachineNumber, mdwEnrollNumber, mMachineNumber, sName)
                        DataGridView1.Rows.Add(mdwEnrollNumber, sName, mdwPrivilege)
                    End If
                    lastEnroll = mdwEnrollNumber
                End While
        End Select
    End Sub

    ''' <summary>
    ''' Deletes the user chosen in DataGridView1 from the clock, then lists the clock's users again.
    ''' </summary>
    Private Sub btdeleteUser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btdeleteUser.Click
        If Not MachineSelected() Then Return
        If DataGridView1.CurrentRow Is Nothing Then
            ListBox1.Items.Add(txtSelectUser)
            Return
        End If
        Dim mMachineNumber As Integer = CInt(mMachine("MachineNumber"))
        ' Column 0 holds the user number that CallUserOnMachine put there, so the grid is expected
        ' to list this clock's users.
        Dim mdwEnrollNumber As Integer = CInt(DataGridView1.CurrentRow.Cells(0).Value)
        Dim deleted As Boolean
        ' The clock is contacted only after both selection checks have passed.
        If Not OpenMachine() Then Return
        ' Backup number 12 stands for all of the user's fingerprints and password.
        Select Case CInt(mMachine("MachineType"))
            Case 1, 5
                deleted = axCZKEM1.DeleteEnrollData(mMachineNumber, mdwEnrollNumber, mMachineNumber, 12)
            Case 2
                ' The FK_ call returns a code, which becomes True only for RUN_SUCCESS.
                deleted = FK_DeleteEnrollData(nHandleindex, mdwEnrollNumber, 12) = FK_ENUMERRORCODE.RUN_SUCCESS
            Case 3
                deleted = callGseries8.DeleteEnrollData(mMachineNumber, mdwEnrollNumber, mMachineNumber, 12)
            Case 4
                deleted = SB100BPC45.DeleteEnrollData(mMachineNumber, mdwEnrollNumber, mMachineNumber, 12)
        End Select
        ' deleted is written as True or False after the user number.
        ListBox1.Items.Add(btdeleteUser.Text & " " & txtCodeTH & mdwEnrollNumber & " : " & deleted)
        ' The list is read again before CloseMachine, while the connection is still open, so the
        ' grid shows the clock's users after the delete.
        CallUserOnMachine()
        CloseMachine()
    End Sub

    ''' <summary>
    ''' Shows the computer's date and time in txtdate/txtTimer and the clock's in txtdatem/txtTimerm.
    ''' </summary>
    Private Sub btgettime_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btgettime.Click
        If Not MachineSelected() Then Return
        If Not OpenMachine() Then Return
        CallTimeMachine()
        CloseMachine()
    End Sub

    Private Sub CallTimeMachine()
        Dim mMachineNumber As Integer = CInt(mMachine("MachineNumber"))
        Dim dwYear, dwMonth, dwDay, dwHour, dwMinute, dwSecond As Integer
        Dim machineTime As Date
        Select Case CInt(mMachine("MachineType"))
            Case 1, 5
                axCZKEM1.GetDeviceTime(mMachineNumber, dwYear, dwMonth, dwDay, dwHour, dwMinute, dwSecond)
                machineTime = New Date(dwYear, dwMonth, dwDay, dwHour, dwMinute, dwSecond)
            Case 2
                ' The FK_ call fills the Date itself instead of separate fields.
                FK_GetDeviceTime(nHandleindex, machineTime)
            Case 3
                callGseries8.GetDeviceTime(mMachineNumber, dwYear, dwMonth, dwDay, dwHour, dwMinute, dwSecond)
                ' The seconds are set to 0 for types 3 and 4, so such a clock always shows :00
                ' seconds.
                machineTime = New Date(dwYear, dwMonth, dwDay, dwHour, dwMinute, 0)
            Case 4
                SB100BPC45.GetDeviceTime(mMachineNumber, dwYear, dwMonth, dwDay, dwHour, dwMinute, dwSecond)
                machineTime = New Date(dwYear, dwMonth, dwDay, dwHour, dwMinute, 0)
        End Select
        ' The computer's time is read after the clock's, so the gap between the two also includes
        ' the time the SDK call took.
        txtdate.Text = Format(Now, "dd/MM/yyyy")
        txtTimer.Text = Format(Now, "HH:mm:ss")
        txtdatem.Text = Format(machineTime, "dd/MM/yyyy")
        txtTimerm.Text = Format(machineTime, "HH:mm:ss")
    End Sub

    ''' <summary>
    ''' Sets the clock to the computer's time, then shows both.
    ''' </summary>
    Private Sub bttime_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bttime.Click
        If Not MachineSelected() Then Return
        If Not OpenMachine() Then Return
        Dim mMachineNumber As Integer = CInt(mMachine("MachineNumber"))
        Select Case CInt(mMachine("MachineType"))
            Case 1, 5
                ' Only the FK_ call is given a time (Now); the other SDK calls take just the
                ' machine number.
                axCZKEM1.SetDeviceTime(mMachineNumber)
            Case 2
                FK_SetDeviceTime(nHandleindex, Now)
            Case 3
                callGseries8.SetDeviceTime(mMachineNumber)
            Case 4
                SB100BPC45.SetDeviceTime(mMachineNumber)
        End Select
        ' CallTimeMachine reads the clock back over the same connection, so the clock's fields
        ' show what it reports after the set.
        CallTimeMachine()
        CloseMachine()
    End Sub

    ''' <summary>
    ''' Connects to the selected clock, lists its users in DataGridView1 and opens the download dialog
    ''' for it: Dai_downloadZk for a ZKTIME RBX clock, which Dai_downloadG8 does not serve, and
    ''' Dai_downloadG8 for the other types.
    ''' </summary>
    Private Sub btGetmachine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btGetmachine.Click
        If Not MachineSelected() Then Return
        If Not OpenMachine() Then Return
        CallUserOnMachine()
        ' The connection is closed before the dialog opens. The dialog gets the machine's details
        ' as strings rather than an open connection.
        CloseMachine()
        ' Type 5 (ZKTIME RBX) goes to Dai_downloadZk, which is not given the type. Every other
        ' type, 1 included, goes to Dai_downloadG8 along with its type.
        If CInt(mMachine("MachineType")) = 5 Then
            Dim d As New Dai_downloadZk
            d.zkIP = mMachine("IP").ToString
            d.zkPort = mMachine("Port").ToString
            d.zkMacNum = mMachine("MachineNumber").ToString
            d.zkIDSub = mMachine("IDSub").ToString
            d.ShowDialog(Me)
        Else
            Dim d As New Dai_downloadG8
            d.G8IP = mMachine("IP").ToString
            d.G8Port = mMachine("Port").ToString
            d.G8MacNum = mMachine("MachineNumber").ToString
            d.G8IDSub = mMachine("IDSub").ToString
            d.G8MType = mMachine("MachineType").ToString
            d.ShowDialog(Me)
        End If
    End Sub

    ''' <summary>
    ''' Opens the upload dialog for the selected clock.
    ''' </summary>
    Private Sub btUpload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btUpload.Click
        If Not MachineSelected() Then Return
        ' No connection is opened here and the grid is left as it is. Dai_Upload receives the
        ' machine's details, type included, as strings.
        Dim d As New Dai_Upload
        d.G8Name = mMachine("MachineAlias").ToString
        d.G8IP = mMachine("IP").ToString
        d.G8Port = mMachine("Port").ToString
        d.G8MacNum = mMachine("MachineNumber").ToString
        d.G8IDSub = mMachine("IDSub").ToString
        d.G8MType = mMachine("MachineType").ToString
        d.ShowDialog(Me)
    End Sub

    ''' <summary>
    ''' Reads an attendance file from the selected clock's USB drive into the attendance records, as
    ''' the download dialogs write them (Zkmodule). A line holds, tab-separated: the user's number,
    ''' the date and time, the machine, in/out mode, verify mode and work code.
    ''' </summary>
    Private Sub btUSB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btUSB.Click, btfUSB.Click
        ' Handles both btUSB and btfUSB, so the count is labelled with btUSB's text whichever one
        ' was clicked.
        If Not MachineSelected() Then Return
        If OpenFileDialog1.ShowDialog(Me) <> DialogResult.OK Then Return
        Dim callzk As New Zkmodule
        Dim count As Integer
        For Each sLine As String In IO.File.ReadAllLines(OpenFileDialog1.FileName)
            ' Blank lines are skipped, and every other line is trimmed before it is split on tabs.
            If sLine.Trim = "" Then Continue For
            Dim fields() As String = sLine.Trim.Split(CChar(vbTab))
            ' The file's machine field, fields(2), and work code, fields(5), are not used; the
            ' selected clock's MachineNumber and an empty string take their place. Verify mode,
            ' fields(4), is passed before the date, and in/out mode, fields(3), after it. A line
            ' is counted only when INserUserINFO returns True. A line with fewer than five fields,
            ' or a date CDate cannot read, raises an exception that ends the import at that line.
            If callzk.INserUserINFO(fields(0).Trim, fields(4), mMachine("MachineNumber").ToString, CDate(fields(1)), fields(3), "") Then count += 1
        Next
        ListBox1.Items.Add(btUSB.Text & " : " & count)
    End Sub
#End Region
End Class
