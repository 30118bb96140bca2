''' <summary>
''' Tests the machines screen frm_machine against the database, through Sql, and against
''' LanroBex.Stubs.Terminal. OpenScreen resets the terminal, empties MACHINES and MACHINEGROUP, and
''' seeds group 7 "Office" with one machine "Front". Each test therefore starts with one group node
''' holding one machine node. Buttons that open modal dialogs are driven through Answer, which
''' handles the dialog on Application.Idle while the click blocks. Results are read back from the
''' tree, the text boxes, the ListBox1 messages and the tables.
''' </summary>
Public Class MachineTests

    ''' <summary>A fresh machines screen over one group "Office" holding one machine of this type.</summary>
    Private Shared Function OpenScreen(ByVal machineType As Integer, Optional ByVal ip As String = "127.0.0.1") As LanroBex.frm_machine
        ' Reset comes first so terminal state changed by an earlier test does not carry into this
        ' one.
        LanroBex.Stubs.Terminal.Reset()
        Sql("DELETE FROM MACHINES")
        Sql("DELETE FROM MACHINEGROUP")
        ' GROUPID 7 links the machine inserted next to this group; the screen's tree is expected
        ' to show Office with Front under it.
        Sql("INSERT INTO MACHINEGROUP (GROUPID, GROUPNAME) VALUES (7, 'Office')")
        ' The ? placeholders bind ip and then machineType in order. Port 5005, MachineNumber 1 and
        ' IDSub '1' are the values the detail boxes are later expected to show.
        Sql("INSERT INTO MACHINES (GROUPID, MachineAlias, IP, Port, MachineNumber, MachineType, IDSub) VALUES (7, 'Front', ?, 5005, 1, ?, '1')", ip, machineType)
        Dim f As New LanroBex.frm_machine()
        f.Show()
        Return f
    End Function

    Private Shared Sub SelectFirstMachine(ByVal f As LanroBex.frm_machine)
        ' Selects the machine node, not the group; before such a selection the time buttons report
        ' txtSelectMachine.
        f.TreeView1.SelectedNode = f.TreeView1.Nodes(0).Nodes(0)
    End Sub

    ''' <summary>
    ''' Runs click while answering the modal dialog it opens: fill gets the dialog (the InputBox's
    ''' form, say), then its accept button is clicked, or it is closed when it has none.
    ''' </summary>
    Private Shared Sub Answer(ByVal click As Action, ByVal fill As Action(Of Form))
        Dim idle As EventHandler =
            Sub(s, e)
                ' LastOrDefault takes the most recently listed visible modal form in OpenForms.
                Dim d = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(x) x.Visible AndAlso x.Modal)
                ' Idle also fires before the dialog appears; returning keeps waiting for a later
                ' Idle.
                If d Is Nothing Then Return
                fill(d)
                ' Clicking AcceptButton runs the dialog's own accept handler, so the values set by
                ' fill are applied; a dialog without one is just closed.
                If d.AcceptButton Is Nothing Then d.Close() Else CType(d.AcceptButton, Button).PerformClick()
            End Sub
        AddHandler Application.Idle, idle
        Try
            click()
        Finally
            RemoveHandler Application.Idle, idle
        End Try
    End Sub

    <Fact>
    Public Sub TheTreeShowsTheGroupsWithTheirMachinesAndTheSelectedMachinesDetails()
        Dim main As New LanroBex.MDIParentmain()
        ' The screen is opened and closed only to seed the database; the menu below opens its own
        ' instance.
        OpenScreen(3).Close()
        main.Show()
        Try
            main.mnuMachine.PerformClick()
            Dim f = Assert.IsType(Of LanroBex.frm_machine)(Assert.Single(main.MdiChildren))
            Assert.Equal("Office", Assert.Single(f.TreeView1.Nodes.Cast(Of TreeNode)).Text)
            Assert.Equal("Front", Assert.Single(f.TreeView1.Nodes(0).Nodes.Cast(Of TreeNode)).Text)
            SelectFirstMachine(f)
            ' MachineType 3 is expected to show as this txttype text; the other values come
            ' straight from the seeded row.
            Assert.Equal({"Front", "127.0.0.1", "5005", "1", "จีบิท G8", "1"},
                         {f.txtName.Text, f.txtIpaddress.Text, f.txtport.Text, f.txtmachinenum.Text, f.txttype.Text, f.txtidsub.Text})
        Finally
            main.Close()
        End Try
    End Sub

    <Fact>
    Public Sub GroupsAndMachinesAreAddedEditedAndDeletedInTheDatabase()
        Using f = OpenScreen(1)
            ' The first text box of the group dialog gets "Store". The new group becomes the
            ' second root node, which is selected next so the machine is added under it.
            Answer(AddressOf f.btAddgroup.PerformClick, Sub(d) d.Controls.OfType(Of TextBox)().First().Text = "Store")
            f.TreeView1.SelectedNode = f.TreeView1.Nodes(1)
            Answer(AddressOf f.btAddmachine.PerformClick,
                   Sub(d)
                       Dim m = CType(d, LanroBex.Dai_machine)
                       ' cmbType index 4 is expected to be stored as MachineType 5, as the SELECT
                       ' below checks.
                       m.txtName.Text = "Door" : m.txtIP.Text = "127.0.0.1" : m.txtPort.Text = "4370" : m.txtNum.Text = "2" : m.cmbType.SelectedIndex = 4 : m.txtIDSub.Text = "9"
                   End Sub)
            ' Flattens the tree into group/machine pairs to check both the nodes and their order.
            Assert.Equal({"Office/Front", "Store/Door"}, f.TreeView1.Nodes.Cast(Of TreeNode).SelectMany(Function(g) g.Nodes.Cast(Of TreeNode).Select(Function(m) g.Text & "/" & m.Text)).ToArray())
            Assert.Equal({"127.0.0.1", "4370", "2", "5", "9"}, Sql("SELECT IP, Port, MachineNumber, MachineType, IDSub FROM MACHINES WHERE MachineAlias = 'Door'").Rows(0).ItemArray.Select(Function(v) v.ToString).ToArray())

            f.TreeView1.SelectedNode = f.TreeView1.Nodes(1).Nodes(0)
            Answer(AddressOf f.btEditmachine.PerformClick, Sub(d) CType(d, LanroBex.Dai_machine).txtName.Text = "Back door")
            ' MachineNumber 2 finds the new machine, since the seeded one has number 1.
            Assert.Equal("Back door", Sql("SELECT MachineAlias FROM MACHINES WHERE MachineNumber = 2").Rows(0)(0))

            f.TreeView1.SelectedNode = f.TreeView1.Nodes(0).Nodes(0)
            f.btDeletemachine.PerformClick()
            f.TreeView1.SelectedNode = f.TreeView1.Nodes(1)
            ' Store still holds Back door when it is deleted, and MACHINES is expected to be empty
            ' afterwards, so deleting a group removes its machines too.
            f.btdeletdData.PerformClick()
            Assert.Equal({"Office"}, f.TreeView1.Nodes.Cast(Of TreeNode).Select(Function(n) n.Text).ToArray())
            ' SQLite returns COUNT(*) as a 64-bit integer, hence 0L.
            Assert.Equal(0L, Sql("SELECT COUNT(*) FROM MACHINES").Rows(0)(0))
        End Using
    End Sub

    <Theory>
    <InlineData(1)>
    <InlineData(2)>
    <InlineData(3)>
    <InlineData(4)>
    Public Sub TheClocksTimeIsShownAndSetToTheComputers(ByVal machineType As Integer)
        Using f = OpenScreen(machineType)
            SelectFirstMachine(f)
            f.TabControl3.SelectedTab = f.TabPage10
            f.btgettime.PerformClick()
            ' The terminal first reads 04/03/2024 while txtdate shows today. After bttime the
            ' terminal reads back today, which shows the set reached the clock.
            Assert.Equal("04/03/2024", f.txtdatem.Text)
            Assert.Equal(Format(Now, "dd/MM/yyyy"), f.txtdate.Text)
            f.bttime.PerformClick()
            Assert.Equal(Format(Now, "dd/MM/yyyy"), f.txtdatem.Text)
        End Using
    End Sub

    <Theory>
    <InlineData(1, "Dai_downloadG8")>
    <InlineData(2, "Dai_downloadG8")>
    <InlineData(3, "Dai_downloadG8")>
    <InlineData(4, "Dai_downloadG8")>
    <InlineData(5, "Dai_downloadZk")>
    Public Sub ConnectingListsTheClocksUsersAndOpensItsDownloadDialogAndAUserIsDeleted(ByVal machineType As Integer, ByVal dialog As String)
        Using f = OpenScreen(machineType)
            Try
                SelectFirstMachine(f)
                Dim opened As String = Nothing
                ' fill only records the dialog's Name, and Answer then closes or accepts the
                ' dialog. Types 1 to 4 are expected to open Dai_downloadG8, and type 5
                ' Dai_downloadZk.
                Answer(AddressOf f.btGetmachine.PerformClick, Sub(d) opened = d.Name)
                Assert.Equal(dialog, opened)
                ' Kept as a lambda so the grid can be read again after the delete.
                Dim listed = Function() f.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(0).Value & " " & r.Cells(1).Value).ToArray()
                Assert.Equal({"1 Somchai Dee", "2 Malee Sukjai", "3 Anan Wong"}, listed())
                ' Row 2 is the third user, badge 3, Anan Wong; the delete acts on the current
                ' cell's row.
                f.DataGridView1.CurrentCell = f.DataGridView1.Rows(2).Cells(0)
                f.TabControl3.SelectedTab = f.TabPage9
                f.btdeleteUser.PerformClick()
                Assert.Equal({"1 Somchai Dee", "2 Malee Sukjai"}, listed())
                ' Nothing from UserName shows the user left the terminal as well as the grid.
                Assert.Null(LanroBex.Stubs.Terminal.UserName(3))
            Finally
                ' Runs even when an assertion fails, so the terminal state this test changed is
                ' not left to later tests.
                LanroBex.Stubs.Terminal.Reset()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub UploadOpensForTheSelectedMachine()
        Using f = OpenScreen(3)
            SelectFirstMachine(f)
            Dim shown As String() = Nothing
            Answer(AddressOf f.btUpload.PerformClick,
                   Sub(d)
                       Dim u = CType(d, LanroBex.Dai_Upload)
                       ' The fields are copied inside fill because Answer closes the dialog right
                       ' afterwards.
                       shown = {u.txtname.Text, u.txtip.Text, u.txtport.Text, u.txtnum.Text}
                   End Sub)
            Assert.Equal({"Front", "127.0.0.1", "5005", "1"}, shown)
        End Using
    End Sub

    <Fact>
    Public Sub AnAttendanceFileIsImportedFromUsb()
        ' In a folder of its own: Mono's file dialog can hang over a folder of many files.
        Dim file As String = IO.Path.Combine(IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())).FullName, "1_attlog.dat")
        ' Each line is tab-separated: a space-padded badge, the time, then four flag fields. The
        ' rows come back as 1 and 42, so the padding is trimmed. The fourth field, 0 then 1, lands
        ' in CHECKTYPE. The trailing empty string adds a blank line that must produce no row.
        IO.File.WriteAllLines(file, {"        1" & vbTab & "2024-03-05 08:01:00" & vbTab & "1" & vbTab & "0" & vbTab & "1" & vbTab & "0",
                                     "       42" & vbTab & "2024-03-05 17:30:00" & vbTab & "1" & vbTab & "1" & vbTab & "1" & vbTab & "0", ""})
        ' Only this one day is cleared, and the final query filters on the same range, so other
        ' CHECKINOUT rows do not matter.
        Sql("DELETE FROM CHECKINOUT WHERE CHECKTIME >= '2024-03-05' AND CHECKTIME < '2024-03-06'")
        Using f = OpenScreen(1)
            SelectFirstMachine(f)
            ' FileName is preset to the file written above; the empty fill lets Answer dismiss the
            ' dialog the click opens.
            f.OpenFileDialog1.FileName = file
            Answer(AddressOf f.btfUSB.PerformClick, Sub(d)
                                                    End Sub)
        End Using
        Assert.Equal({"1 0 1 1", "42 1 1 1"}, Sql("SELECT Badgenumber, CHECKTYPE, VERIFYCODE, SENSORID FROM CHECKINOUT WHERE CHECKTIME >= '2024-03-05' AND CHECKTIME < '2024-03-06' ORDER BY CHECKTIME").Rows.Cast(Of DataRow).Select(Function(r) String.Join(" ", r.ItemArray)).ToArray())
    End Sub

    <Fact>
    Public Sub WithoutAMachineOrAnAnsweringClockTheScreenSaysSoAndChangesNothing()
        Using f = OpenScreen(3, "127.0.0.2")
            f.TabControl3.SelectedTab = f.TabPage10
            ' With nothing selected, the last message is txtSelectMachine. After selecting, bttime
            ' reaches no clock, reports txtCheckConnect and leaves txtdatem empty.
            f.btgettime.PerformClick()
            Assert.Equal(LanroBex.mdtext.txtSelectMachine, f.ListBox1.Items(f.ListBox1.Items.Count - 1))
            SelectFirstMachine(f)
            f.bttime.PerformClick()
            Assert.Equal(LanroBex.mdtext.txtCheckConnect, f.ListBox1.Items(f.ListBox1.Items.Count - 1))
            Assert.Equal("", f.txtdatem.Text)
        End Using
        Dim y, mo, d, h, mi, s, wd As Integer
        ' The terminal still reports 2024 after the reset in OpenScreen, so the failed set did not
        ' touch its clock.
        LanroBex.Stubs.Terminal.GetTime(y, mo, d, h, mi, s, wd)
        Assert.Equal(2024, y)
    End Sub

End Class
