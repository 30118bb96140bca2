' A form that pulls data from a ZK time-attendance terminal over Ethernet through the zkemkeeper
' SDK and shows it next to the badge list from the USERINFO table. On load, CallUSER reads that
' table through OleDb into DataGridView1. Each download button starts a worker thread that reports
' to the UI through the Set... helpers. cmdAllShowLogzk lists the device's user IDs into
' DataGridView3, and EnrollZkData passes attendance logs and fingerprint templates to Zkmodule.
' Both workers share one SDK object, the connection flag and the newThread field, so the zk...
' properties must be set before either button is clicked.
Imports System.Data.OleDb
Imports System.Threading


Public Class Dai_downloadZk
    ''' <summary>
    ''' Receives each attendance record and fingerprint template that EnrollZkData reads; its
    ''' Boolean results feed only the template success counter.
    ''' </summary>
    Dim callzk As New Zkmodule
    ''' <summary>
    ''' One SDK object serves the form for its whole life, and both workers connect and read through
    ''' it.
    ''' </summary>
    Dim axCZKEM1 As zkemkeeper.CZKEM = New zkemkeeper.CZKEMClass  '//*For Standalone SDK 
    ''' <summary>
    ''' Holds the result of Connect_Net. EnrollZkData clears it after it disconnects, but
    ''' cmdAllShowLogzk leaves it set.
    ''' </summary>
    Dim bIsConnectedZk As Boolean
    ''' <summary>
    ''' Holds the thread from the most recent button click; both workers end by aborting the thread
    ''' stored here.
    ''' </summary>
    Dim newThread As Thread
    Dim zkIPval As String
    Dim zkPortval As String
    Dim zkMacNumval As String
    Dim zkIDsubval As String
    ''' <summary>
    ''' These write-only properties are the only source of the connection settings the workers use,
    ''' and the form does not check them.
    ''' </summary>
    Public WriteOnly Property zkIP() As String
        Set(ByVal value As String)
            zkIPval = value
        End Set

    End Property
    ''' <summary>
    ''' The port is kept as text and converted to Integer when Dowork or Dowork1 passes it on, so
    ''' "4370" becomes 4370. Non-numeric text throws there, and the thread ends silently in their
    ''' Catch.
    ''' </summary>
    Public WriteOnly Property zkPort() As String
        Set(ByVal value As String)
            zkPortval = value
        End Set

    End Property
    Public WriteOnly Property zkMacNum() As String
        Set(ByVal value As String)
            zkMacNumval = value
        End Set

    End Property
    Public WriteOnly Property zkIDSub() As String
        Set(ByVal value As String)
            zkIDsubval = value
        End Set

    End Property

    Private Sub Dai_downloadZk_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Under Mono a hidden control gets its window on the thread that first shows it, and its
            ' InvokeRequired then sends the Set... helpers round in a loop; the marquee's window is made
            ' here, on the dialog's own thread.
            Dim progressHandle As IntPtr = ProgressBar1.Handle
            CallUSER()
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Copies Badgenumber and Name from every USERINFO row into a fresh two-column table and binds
    ''' it to DataGridView1. An empty table leaves the grid unbound.
    ''' </summary>
    Private Sub CallUSER()
        Dim dra As DataRow
        Dim dt As New DataTable
        dt.Clear()
        dt.Columns.Add("Badgenumber", GetType(String))
        dt.Columns.Add("Name", GetType(String))

        DataGridView1.DataSource = Nothing
        Dim strConn1 As New OleDbConnection
        Try
            Dim da As OleDb.OleDbDataAdapter
            Dim sSql As String = ""
            strConn1 = New OleDbConnection(clsConn.strCon)
            If strConn1.State = ConnectionState.Closed Then strConn1.Open()
            sSql = "Select Badgenumber,Name From USERINFO "
            da = New OleDb.OleDbDataAdapter(sSql, strConn1)
            Dim ss As New DataSet
            da.Fill(ss, "Tdp")
            Dim rootNode As New TreeNode

            ' With no rows the grid keeps DataSource Nothing, so it has no columns. The header
            ' setup below is skipped, since Columns(0) and Columns(1) would not exist.
            If ss.Tables(0).Rows.Count <> 0 Then

                For i As Integer = 0 To ss.Tables(0).Rows.Count - 1
                    dra = dt.NewRow
                    dra("Badgenumber") = ss.Tables(0).Rows(i).Item("Badgenumber")
                    dra("Name") = ss.Tables(0).Rows(i).Item("Name")
                    dt.Rows.Add(dra)
                Next
                ' The headers and widths are set after binding because the grid makes its columns
                ' from dt at that moment. Indices 0 and 1 follow the order of the Add calls above.
                DataGridView1.DataSource = dt
                DataGridView1.Columns(0).HeaderText = "รหัสพนักงานที่ระบบ"
                DataGridView1.Columns(1).HeaderText = "ชื่อ"
                DataGridView1.Columns(0).Width = 150
                DataGridView1.Columns(1).Width = 100
            End If

            strConn1.Close()
            strConn1.Dispose()
            strConn1 = Nothing
        Catch ex As Exception
            ' On any failure the grid stays unbound and no message is shown; only the connection
            ' is released.
            If strConn1 IsNot Nothing Then strConn1.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Runs on a worker thread: it connects, then runs two independent phases chosen by CheckBox1
    ''' (attendance logs) and CheckBox2 (fingerprint templates), then restores the buttons and
    ''' disconnects. sPw is accepted but not used in the shown code.
    ''' </summary>
    Private Function EnrollZkData(ByVal sIpaddress As String, ByVal mPorts As Integer, ByVal mMachineNumber As Integer, ByVal sPw As Integer)
        Dim idwErrorCode As Integer
        Dim sdwEnrollNumber As Integer


        ' Both buttons are disabled before connecting, which keeps a second click from replacing
        ' newThread while this run uses the SDK object.
        SetButtonEnable(False, btbefordownoad)
        SetButtonEnable(False, btdownload)
        SetProgressEnable(True, ProgressBar1)
        SetLisboxText("กำลังเชื่อมต่ออุปกรณ์...IP Address :" & sIpaddress & "Port:" & mPorts, ListBox1)
        bIsConnectedZk = axCZKEM1.Connect_Net(sIpaddress, mPorts)  '//*For Ethernet
        If bIsConnectedZk = True Then
            SetLisboxText("เชื่อมต่อแล้ว เริ่มดาวร์โหลดข้อมูล...", ListBox1)
            axCZKEM1.RegEvent(mMachineNumber, 65535)  '//*Here you can register the realtime events that you want to be triggered(the parameters 65535 means registering all)
        Else
            ' The SDK's last error code is appended to the failure message so the device-side
            ' cause can be looked up.
            axCZKEM1.GetLastError(idwErrorCode)
            SetLisboxText("การเชื่อมต่อไม่สำเร็จกรุณาตรวจสอบ การตั้งค่าอุปกรณ์" & idwErrorCode.ToString, ListBox1)
            GoTo exitforms
        End If

        Try
            Try
                If CheckBox1.Checked = True Then
                    SetLisboxText("เริ่มอ่านข้อมูล...", ListBox1)
                    ' ReadGeneralLogData loads every record into the SDK's memory. Each
                    ' GetGeneralLogData call then fills the ByRef variables with one record until
                    ' it returns False.
                    If axCZKEM1.ReadGeneralLogData(mMachineNumber) Then '//read all the attendance records to the memory
                        '//get records from the memory
                        Dim sdwTMachineNumber As Integer
                        Dim sdwInOutMode As Integer
                        Dim sdwVerifyMode As Integer
                        Dim iWorkCode As Integer
                        Dim sdwYear As Integer
                        Dim sdwMonth As Integer
                        Dim sdwDay As Integer
                        Dim sdwHour As Integer
                        Dim sdwMinute As Integer
                        ' sdwEnrollNumber is declared at method level and is reused by the
                        ' fingerprint phase, which overwrites it per user.
                        While axCZKEM1.GetGeneralLogData(mMachineNumber, sdwTMachineNumber, sdwEnrollNumber, sdwInOutMode, sdwVerifyMode, iWorkCode, sdwYear, sdwMonth, sdwDay, sdwHour, sdwMinute)

                            ' Fields are joined without padding, so hour 8 and minute 7 print as
                            ' "8:7".
                            SetLisboxText(sdwVerifyMode.ToString & ": " & sdwEnrollNumber.ToString & ": " & iWorkCode.ToString & "---" & sdwYear.ToString & "/" & sdwMonth.ToString & "/" & sdwDay.ToString & " " & sdwHour.ToString & ":" & sdwMinute.ToString, ListBox1)
                            Try
                                ' The timestamp is built directly from the year, month, day,
                                ' hour and minute fields, so it does not depend on the
                                ' machine's date settings.
                                Dim uinfo1 As Boolean = callzk.INserUserINFO(sdwEnrollNumber, sdwVerifyMode, sdwInOutMode, New DateTime(sdwYear, sdwMonth, sdwDay, sdwHour, sdwMinute, 0), iWorkCode, "")
                                If (uinfo1 = True) Then
                                End If
                            Catch ex As Exception
                                ' A record whose fields are out of range, such as month 0, makes
                                ' the DateTime constructor throw. The throw lands here, and
                                ' Continue While skips the success line for that record.
                                SetLisboxText("บันทึกข้อมูลไม่สำเร็จ พนักงานรหัส :" & sdwEnrollNumber & " " & ex.Message, ListBox1)
                                Continue While
                            End Try

                            ' This line is written for every record that did not throw, whatever
                            ' INserUserINFO returned.
                            SetLisboxText("พนักงานรหัส :" & sdwEnrollNumber & "เรียบร้อยแล้ว", ListBox1)
                        End While
                    Else
                        axCZKEM1.GetLastError(idwErrorCode)
                        ' A zero code after a failed read is reported as no response or no data,
                        ' and a non-zero code as a read error.
                        If idwErrorCode <> 0 Then
                            SetLisboxText("อ่านข้อมูลจากเครื่องบันทึกไม่สำเร็จ รหัส Error: " & idwErrorCode, ListBox1)
                        Else
                            SetLisboxText("ไม่มีการตอบรับจากเครื่องบันทึกเวลา หรือยังไม่ได้ติดตั้ง", ListBox1)
                        End If
                    End If
                End If
            Catch ex As Exception

            End Try
            Try
                If CheckBox2.Checked = True Then
                    Dim sName As String = ""
                    Dim sPassword As String = ""
                    Dim iPrivilege As Integer
                    Dim bEnabled As Boolean
                    Dim fingerno As Integer
                    Dim sTmpData As String
                    Dim iTmpLength As Integer
                    Dim count As Integer = 0
                    Dim success As Integer = 0
                    SetLisboxText("-----------------------", ListBox1)
                    SetLisboxText("เริ่มอ่านข้อมูลลายนิ้วมือ...", ListBox1)
                    ' ReadAllUserID and ReadAllTemplate load users and templates into SDK memory
                    ' before iterating. Their results are not checked, so a failed load simply
                    ' yields no users below.
                    axCZKEM1.ReadAllUserID(mMachineNumber)
                    axCZKEM1.ReadAllTemplate(mMachineNumber)
                    Try
                        While axCZKEM1.GetAllUserInfo(mMachineNumber, sdwEnrollNumber, sName, sPassword, iPrivilege, bEnabled)

                            Try
                                ' Finger indices 0 to 9 are tried for every user. GetUserTmpStr
                                ' returns False for an unenrolled finger, and such fingers are
                                ' neither shown nor counted.
                                For fingerno = 0 To 9
                                    If (axCZKEM1.GetUserTmpStr(mMachineNumber, sdwEnrollNumber, fingerno, sTmpData, iTmpLength)) Then
                                        SetLisboxText("รหัส :" & sdwEnrollNumber.ToString & sName & "ลายนิ้วมือที่ :" & fingerno, ListBox1)
                                        Try
                                            ' The template string is turned into ASCII bytes
                                            ' before storage, and success counts only templates
                                            ' that INserUserINFOFB reports as stored.
                                            Dim uinfo As Boolean = callzk.INserUserINFOFB(sdwEnrollNumber, mMachineNumber, fingerno, iPrivilege, StrToByteArray(sTmpData))
                                            If (uinfo = True) Then
                                                success = success + 1
                                            End If
                                        Catch ex As Exception

                                        End Try
                                        ' count includes templates whose storage failed or threw.
                                        ' For example, three users with two fingers each report 6
                                        ' even if some inserts failed.
                                        count = count + 1
                                    End If
                                Next

                            Catch ex As Exception

                            End Try
                        End While
                        SetLisboxText("--Downloadเรียบร้อย--ลายนิ้วมือ :" & count, ListBox1)
                        ' The device is enabled again only when the user loop finishes without
                        ' throwing.
                        axCZKEM1.EnableDevice(mMachineNumber, True) '//enable the device
                    Catch ex As Exception

                    End Try
                End If
            Catch ex As Exception

            End Try

            ' Normal ending after both phases: buttons back on, marquee hidden, connection closed
            ' and flag cleared so the next run reconnects.
            SetButtonEnable(True, btbefordownoad)
            SetButtonEnable(True, btdownload)
            SetProgressEnable(False, ProgressBar1)
            axCZKEM1.Disconnect()
            bIsConnectedZk = False
            ' Aborting the current thread ends this worker from within.
            newThread.Abort()
        Catch ex As Exception
            ' Any failure in the phases' shared cleanup falls through to exitenable, which repeats
            ' the same restore steps.
            GoTo exitenable
        End Try
        ' The normal path jumps past exitenable so the restore steps run only once.
        GoTo exitforms
exitenable:
        SetButtonEnable(True, btbefordownoad)
        SetButtonEnable(True, btdownload)
        SetProgressEnable(False, ProgressBar1)
        axCZKEM1.Disconnect()
        bIsConnectedZk = False
        newThread.Abort()
exitforms:

    End Function
    ''' <summary>
    ''' StrToByteArray goes from string to bytes, and ByteArrayToStr below goes back.
    ''' </summary>
    Private Function StrToByteArray(ByVal str As String) As Byte()
        ' ASCIIEncoding replaces every character above 127 with '?', so only pure-ASCII template
        ' text round-trips unchanged.
        Dim encoding As New System.Text.ASCIIEncoding()
        Return encoding.GetBytes(str)
    End Function
    Private Function ByteArrayToStr(ByVal dbytes As Byte()) As String
        Dim encoding As New System.Text.ASCIIEncoding()
        Return encoding.GetString(dbytes)
    End Function

    ''' <summary>
    ''' Each delegate matches the signature of one Set... helper, so the helper can pass itself to
    ''' Me.Invoke.
    ''' </summary>
    Delegate Sub SetListCallback(ByVal [text] As String, ByVal obj As ListBox)
    Delegate Sub SetTextCallback(ByVal [text] As String, ByVal obj As TextBox)
    Delegate Sub SetLabelCallback(ByVal [text] As String, ByVal obj As Label)
    Delegate Sub ButtonEnable(ByVal [text] As Boolean, ByVal obj As Button)
    Delegate Sub ProgressEnable(ByVal [text] As Boolean, ByVal obj As ProgressBar)

    ''' <summary>
    ''' From a worker thread it re-enters itself on the UI thread through Invoke, which waits until
    ''' the line is added. On the UI thread it adds the line directly, and any error is ignored.
    ''' </summary>
    Private Sub SetLisboxText(ByVal [text] As String, ByVal obj As ListBox)
        Try
            ' InvokeRequired required compares the thread ID of the
            ' calling thread to the thread ID of the creating thread.
            ' If these threads are different, it returns true.
            If obj.InvokeRequired Then
                Dim d As New SetListCallback(AddressOf SetLisboxText)
                Me.Invoke(d, New Object() {text, obj})
            Else
                obj.Items.Add([text])

                ' Selecting the last item keeps the newest line in view as the log grows.
                obj.SelectedIndex = (obj.Items.Count - 1)


            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same marshalling pattern as SetLisboxText, setting a TextBox's Text.
    ''' </summary>
    Private Sub SetTextbox(ByVal [text] As String, ByVal obj As TextBox)

        Try
            ' InvokeRequired required compares the thread ID of the
            ' calling thread to the thread ID of the creating thread.
            ' If these threads are different, it returns true.
            If obj.InvokeRequired Then
                Dim d As New SetTextCallback(AddressOf SetTextbox)
                Me.Invoke(d, New Object() {[text], obj})
            Else
                obj.Text = [text]


            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same marshalling pattern, setting a Label's Text.
    ''' </summary>
    Private Sub SetLabelbox(ByVal [text] As String, ByVal obj As Label)

        Try
            ' InvokeRequired required compares the thread ID of the
            ' calling thread to the thread ID of the creating thread.
            ' If these threads are different, it returns true.
            If obj.InvokeRequired Then
                Dim d As New SetLabelCallback(AddressOf SetLabelbox)
                Me.Invoke(d, New Object() {[text], obj})
            Else
                obj.Text = [text]


            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same marshalling pattern, setting a Button's Enabled state; the workers use it to lock and
    ''' unlock both download buttons.
    ''' </summary>
    Private Sub SetButtonEnable(ByVal [text] As Boolean, ByVal obj As Button)

        Try
            ' InvokeRequired required compares the thread ID of the
            ' calling thread to the thread ID of the creating thread.
            ' If these threads are different, it returns true.
            If obj.InvokeRequired Then
                Dim d As New ButtonEnable(AddressOf SetButtonEnable)
                Me.Invoke(d, New Object() {[text], obj})
            Else
                obj.Enabled = [text]


            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same marshalling pattern, showing or hiding the progress bar rather than setting a value, so
    ''' the bar acts only as a busy indicator.
    ''' </summary>
    Private Sub SetProgressEnable(ByVal [text] As Boolean, ByVal obj As ProgressBar)

        Try
            ' InvokeRequired required compares the thread ID of the
            ' calling thread to the thread ID of the creating thread.
            ' If these threads are different, it returns true.
            If obj.InvokeRequired Then
                Dim d As New ProgressEnable(AddressOf SetProgressEnable)
                Me.Invoke(d, New Object() {[text], obj})
            Else
                obj.Visible = [text]


            End If
        Catch ex As Exception

        End Try
    End Sub
    Delegate Sub SetGridCallbackRealtime(ByVal [text] As DataTable, ByVal obj As DataGridView)
    ''' <summary>
    ''' Unlike the other helpers it has no Try, so a failure reaches the caller; cmdAllShowLogzk
    ''' wraps each call in its own Try.
    ''' </summary>
    Private Sub SetGridViewRealtime(ByVal [text1] As DataTable, ByVal obj1 As DataGridView)

        ' InvokeRequired required compares the thread ID of the
        ' calling thread to the thread ID of the creating thread.
        ' If these threads are different, it returns true.
        If obj1.InvokeRequired Then
            Dim d1 As New SetGridCallbackRealtime(AddressOf SetGridViewRealtime)
            Me.Invoke(d1, New Object() {[text1], obj1})
        Else
            ' Clearing DataSource before binding the same table again makes the grid rebuild its
            ' rows, so the row just added appears.
            obj1.DataSource = Nothing
            ' The grid spans the primary screen's working width less 208 pixels, so a 1366-pixel
            ' working area gives 1158.
            obj1.Width = Screen.PrimaryScreen.WorkingArea.Width - 208
            obj1.DataSource = [text1]
        End If
    End Sub

    ''' <summary>
    ''' Progress reports from BackgroundWorker1 arrive here and are not acted on.
    ''' </summary>
    Private Sub BackgroundWorker1_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorker1.ProgressChanged

    End Sub

    Private Sub bgrLongProcess_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted

    End Sub

    ''' <summary>
    ''' A timed busy loop: 10,000 outer steps, each spinning an empty 10,000-step inner loop.
    ''' Cancellation is checked once per outer step.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        For i As Integer = 1 To 10000
            For j As Integer = 1 To 10000
            Next

            ' Check if there is a request to cancel the process
            If (Me.BackgroundWorker1.CancellationPending) Then
                Exit For
            End If

            ' Report progress
            Me.BackgroundWorker1.ReportProgress(100 * i / 10000)

        Next
    End Sub

    ''' <summary>
    ''' Starts the user-ID listing on a new thread held in newThread.
    ''' </summary>
    Private Sub btbefordownoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btbefordownoad.Click
        Try
            newThread = New Thread(AddressOf Dowork)
            newThread.Start()
        Catch ex As Exception

        End Try


    End Sub
    ''' <summary>
    ''' Starts the log and template download on a new thread held in newThread.
    ''' </summary>
    Private Sub btdownload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btdownload.Click
        Try

            newThread = New Thread(AddressOf Dowork1)
            newThread.Start()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub Dowork1()
        Try
            ' The string properties are converted to Integer here. Any failure, including a bad
            ' conversion, is swallowed, and the thread ends.
            EnrollZkData(zkIPval, zkPortval, zkMacNumval, 0)
        Catch ex As Exception

        End Try

    End Sub
    Private Sub Dowork()
        Try
            ' Same conversion and silent handling as Dowork1, for the listing worker.
            cmdAllShowLogzk(zkIPval, zkPortval, zkMacNumval, 0)
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Connects only if the shared flag is clear. It then adds one DataGridView3 row per device
    ''' user with that user's badge number and the machine, IP and port used, and leaves the
    ''' connection open.
    ''' </summary>
    Private Function cmdAllShowLogzk(ByVal sIpaddress As String, ByVal mPorts As Integer, ByVal mMachineNumber As Integer, ByVal sPw As Integer)
        Dim dt As New DataTable()
        Dim dr1 As DataRow
        dt.Columns.Add("Badgenumber", GetType(String))
        dt.Columns.Add("Machine", GetType(String))
        dt.Columns.Add("IP", GetType(String))
        dt.Columns.Add("Port", GetType(String))

        Dim sdwEnrollNumber As Integer
        Dim sName As String = ""
        Dim sTmpData As String = ""
        Dim status As Boolean = False
        Dim iPrivilege As Integer
        Dim result As String = ""
        SetButtonEnable(False, btbefordownoad)
        SetButtonEnable(False, btdownload)
        SetProgressEnable(True, ProgressBar1)
        Try
            SetLisboxText("กำลังเชื่อมต่ออุปกรณ์...IP Address :" & sIpaddress & "Port:" & mPorts, ListBox1)
            ' The connection flag is shared with EnrollZkData, which clears it when it disconnects,
            ' so an earlier listing's connect is reused here without calling Connect_Net again.
            If bIsConnectedZk = True Then
                SetLisboxText("เชื่อมต่อแล้ว เริ่มดาวร์โหลดข้อมูล...", ListBox1)
            Else
                bIsConnectedZk = axCZKEM1.Connect_Net(sIpaddress, mPorts) '//*For Ethernet

                If bIsConnectedZk = True Then
                    SetLisboxText("เชื่อมต่อแล้ว เริ่มอ่านข้อมูล...", ListBox1)
                    axCZKEM1.RegEvent(mMachineNumber, 65535)  '//*Here you can register the realtime events that you want to be triggered(the parameters 65535 means registering all)
                Else
                    SetLisboxText("การเชื่อมต่อไม่สำเร็จกรุณาตรวจสอบ การตั้งค่าอุปกรณ์", ListBox1)
                    GoTo exitforms
                End If
            End If

            ' The user list is loaded into SDK memory first; GetAllUserInfo then returns one user
            ' per call until it returns False.
            axCZKEM1.ReadAllUserID(mMachineNumber)
            While axCZKEM1.GetAllUserInfo(mMachineNumber, sdwEnrollNumber, sName, sTmpData, iPrivilege, status)
                SetLisboxText("รห้ส :" & sdwEnrollNumber, ListBox1)

                Try
                    ' Only the badge number changes per row; Machine, IP and Port repeat the
                    ' call's arguments.
                    dr1 = dt.NewRow
                    dr1("Badgenumber") = sdwEnrollNumber
                    dr1("Machine") = mMachineNumber
                    dr1("IP") = sIpaddress
                    dr1("Port") = mPorts
                    dt.Rows.Add(dr1)
                    ' The whole table is rebound after every added row so the grid grows live
                    ' while reading.
                    SetGridViewRealtime(dt, DataGridView3)
                Catch ex As Exception

                End Try

            End While
            SetLisboxText("------------อ่านข้อมูลเสร็จสิ้นแล้ว-------------", ListBox1)
            SetButtonEnable(True, btbefordownoad)
            SetButtonEnable(True, btdownload)
            SetProgressEnable(False, ProgressBar1)
            newThread.Abort()
        Catch ex As Exception
            GoTo exitforms
        End Try
        ' A successful listing skips the exitforms block.
        GoTo exitfor1
exitforms:
        ' Reached when the connection fails or the listing throws; the buttons and marquee are
        ' restored the same way as on success.
        SetButtonEnable(True, btbefordownoad)
        SetButtonEnable(True, btdownload)
        SetProgressEnable(False, ProgressBar1)
        newThread.Abort()
        Try
            For index = 0 To DataGridView3.Rows.Count - 1
                DataGridView3.Rows(index).Cells(0).Value = True
            Next

        Catch ex As Exception

        End Try
exitfor1:

    End Function

    ''' <summary>
    ''' Writes True into the first cell of every DataGridView3 row; the first failing row stops the
    ''' loop, and the error is ignored.
    ''' </summary>
    Private Sub btselects_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btselects.Click
        Try

            For index = 0 To DataGridView3.Rows.Count - 1
                DataGridView3.Rows(index).Cells(0).Value = True
            Next
        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Mirror of btselects_Click, writing False into the first cell of every row.
    ''' </summary>
    Private Sub btcancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btcancel.Click
        Try

            For index = 0 To DataGridView3.Rows.Count - 1
                DataGridView3.Rows(index).Cells(0).Value = False
            Next
        Catch ex As Exception

        End Try


    End Sub
End Class
