Imports System.Reflection
Imports System.Threading

''' <summary>
''' The download dialogs on the stand-in terminal (stubs/terminal.txt: users 1 to 3, three templates
''' of users 1 and 2, three attendance records), at 127.0.0.1; each test starts on a fresh database.
''' </summary>
Public Class TimeClockTests

    ''' <summary>
    ''' xUnit builds a new instance for each test, so the database file is deleted before every test
    ''' and recreated by the next Sql call.
    ''' </summary>
    Public Sub New()
        IO.File.Delete(DbFile())
    End Sub

    Private Shared Function OpenG8(machineType As String, ip As String) As LanroBex.Dai_downloadG8
        Dim dialog As New LanroBex.Dai_downloadG8 With {.G8IP = ip, .G8Port = "5005", .G8MacNum = "1", .G8IDSub = "1", .G8MType = machineType}
        dialog.Show()
        Return dialog
    End Function

    ''' <summary>
    ''' Clicks a dialog's button and waits for the device work it starts on the dialog's newThread,
    ''' pumping messages meanwhile, as that work reports through Invoke.
    ''' </summary>
    Private Shared Sub ClickAndWait(dialog As Form, button As Button)
        button.PerformClick()
        ' newThread is private, so it is read by reflection after the click; Nothing means the
        ' click started no work and the loop is skipped.
        Dim worker = CType(dialog.GetType().GetField("newThread", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(dialog), Thread)
        Dim deadline = DateTime.Now.AddSeconds(30)
        ' The worker reports through Invoke onto this thread, so waiting without DoEvents would
        ' leave it blocked. The 30-second deadline keeps a stuck worker from hanging the run.
        While worker IsNot Nothing AndAlso worker.IsAlive AndAlso DateTime.Now < deadline
            Application.DoEvents()
            Thread.Sleep(10)
        End While
        ' A last pump delivers messages posted just before the worker ended.
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Runs work with the program's threads in the Thai culture, whose calendar counts years in the
    ''' Buddhist era.
    ''' </summary>
    Private Shared Sub InThai(work As Action)
        Dim before = Thread.CurrentThread.CurrentCulture
        Dim thai As New Globalization.CultureInfo("th-TH")
        Thread.CurrentThread.CurrentCulture = thai
        ' DefaultThreadCurrentCulture makes threads started inside work, such as newThread, use
        ' Thai as well; afterwards it goes back to Nothing, not to an earlier value.
        Globalization.CultureInfo.DefaultThreadCurrentCulture = thai
        Try
            work()
        Finally
            Thread.CurrentThread.CurrentCulture = before
            Globalization.CultureInfo.DefaultThreadCurrentCulture = Nothing
        End Try
    End Sub

    Private Shared Function CheckTimes() As String()
        ' The year is formatted in the restored culture, so a time stored with a Buddhist-era year
        ' would show as 2567 instead of 2024.
        Return Sql("SELECT Badgenumber, CHECKTIME FROM CHECKINOUT ORDER BY Badgenumber, CHECKTIME").Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0) & " " & CDate(r(1)).ToString("yyyy-MM-dd HH:mm"))).ToArray()
    End Function

    Private Shared Function Column(grid As DataGridView, name As String) As String()
        ' Skips the grid's blank new-user row.
        Return grid.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells(name).Value)).ToArray()
    End Function

    Private Shared Function Counts() As Integer()
        ' The counts are in the order CHECKINOUT, TEMPLATE, USERINFO; Take(2) compares only
        ' records and templates.
        Return {Sql("SELECT * FROM CHECKINOUT").Rows.Count, Sql("SELECT * FROM TEMPLATE").Rows.Count, Sql("SELECT * FROM USERINFO").Rows.Count}
    End Function

    <Theory>
    <InlineData("1")>
    <InlineData("2")>
    <InlineData("3")>
    <InlineData("4")>
    Public Sub ListingShowsTheTerminalsUsers(machineType As String)
        Dim dialog = OpenG8(machineType, "127.0.0.1")
        Try
            ClickAndWait(dialog, dialog.btbefordownoad)
            ' Distinct collapses repeated badges, so only users 1 to 3 in order of first
            ' appearance are checked.
            Assert.Equal({"1", "2", "3"}, Column(dialog.DataGridView3, "Badgenumber").Distinct())
            ' The first row's check-box cell is expected to come back ticked.
            Assert.True(CBool(dialog.DataGridView3.Rows(0).Cells(0).Value))
        Finally
            dialog.Close()
        End Try
    End Sub

    <Theory>
    <InlineData("1")>
    <InlineData("2")>
    <InlineData("3")>
    <InlineData("4")>
    Public Sub DownloadStoresTheLogsTemplatesAndNamesThatTheDialogThenLists(machineType As String)
        Dim dialog = OpenG8(machineType, "127.0.0.1")
        Try
            dialog.CheckBox2.Checked = True
            dialog.CheckBox3.Checked = True
            ' The download runs in the Thai culture; the checks below show the times were still
            ' stored with the year 2024.
            InThai(Sub() ClickAndWait(dialog, dialog.btdownload))
            Assert.Equal({"1 2024-03-04 08:01", "1 2024-03-04 17:05", "2 2024-03-04 08:12"}, CheckTimes())
            ' Users 1 and 2 hold the terminal's three templates: fingers 0 and 1 for user 1,
            ' finger 0 for user 2.
            Assert.Equal({"1 0", "1 1", "2 0"}, Sql("SELECT Badgenumber, FINGERID FROM TEMPLATE ORDER BY Badgenumber, FINGERID").Rows.Cast(Of DataRow).Select(Function(r) r(0) & " " & r(1)))
        Finally
            dialog.Close()
        End Try
        ' A fresh dialog shows that the names stored by the download are read back when it loads.
        dialog = OpenG8(machineType, "127.0.0.1")
        Try
            Assert.Equal({"Somchai Dee", "Malee Sukjai", "Anan Wong"}, Column(dialog.DataGridView1, "Name"))
        Finally
            dialog.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ASecondDownloadAddsNoRecordOrTemplateTwice()
        Dim dialog = OpenG8("3", "127.0.0.1")
        Try
            dialog.CheckBox2.Checked = True
            ClickAndWait(dialog, dialog.btdownload)
            ' Downloading twice still leaves three records and three templates, the terminal's
            ' totals.
            ClickAndWait(dialog, dialog.btdownload)
            Assert.Equal({3, 3}, Counts().Take(2))
        Finally
            dialog.Close()
        End Try
    End Sub

    <Theory>
    <InlineData("1", "การเชื่อมต่อไม่สำเร็จกรุณาตรวจสอบ การตั้งค่าอุปกรณ์-1")>
    <InlineData("2", "เชื่อมต่อเครื่องไม่ได้... กรุณาตรวจสอบ")>
    <InlineData("3", "เชื่อมต่อเครื่องไม่ได้... กรุณาตรวจสอบ")>
    <InlineData("4", "เชื่อมต่อเครื่องไม่ได้...")>
    Public Sub DownloadFromAnotherAddressFailsAndLeavesTheDatabaseAsItWas(machineType As String, message As String)
        ' A known row is seeded so that an emptied or rewritten USERINFO would show.
        Sql("INSERT INTO USERINFO (Badgenumber, Name) VALUES ('1', 'Kept')")
        Dim before = Counts()
        Dim dialog = OpenG8(machineType, "127.0.0.2")
        Try
            dialog.CheckBox2.Checked = True
            dialog.CheckBox3.Checked = True
            ClickAndWait(dialog, dialog.btdownload)
            ' Each machine type reports the connection failure with its own message, as given by
            ' the test data.
            Assert.Contains(message, dialog.ListBox1.Items.Cast(Of String))
            Assert.Equal(before, Counts())
            Assert.Equal("Kept", Sql("SELECT Name FROM USERINFO").Rows(0)(0))
        Finally
            dialog.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ZkDialogListsTheUsersAndDownloadsTheLogsAndTemplates()
        ' Unlike OpenG8, this dialog is given port 4370 and no machine type.
        Dim dialog As New LanroBex.Dai_downloadZk With {.zkIP = "127.0.0.1", .zkPort = "4370", .zkMacNum = "1", .zkIDSub = "1"}
        dialog.Show()
        Try
            ClickAndWait(dialog, dialog.btbefordownoad)
            ' No Distinct here: each badge is expected exactly once.
            Assert.Equal({"1", "2", "3"}, Column(dialog.DataGridView3, "Badgenumber"))
            dialog.CheckBox2.Checked = True
            InThai(Sub() ClickAndWait(dialog, dialog.btdownload))
            Assert.Equal({"1 2024-03-04 08:01", "1 2024-03-04 17:05", "2 2024-03-04 08:12"}, CheckTimes())
            Assert.Equal(3, Sql("SELECT * FROM TEMPLATE").Rows.Count)
        Finally
            dialog.Close()
        End Try
    End Sub

End Class
