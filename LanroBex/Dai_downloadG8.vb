' Downloads data from networked time clocks into the local database and lists the users each clock
' holds. Each button reads the family number in G8Mtypeval and starts the matching worker. For
' families 1 to 3 that worker runs on a new thread; the family 4 download runs on the form's
' thread. The worker connects through one of four device APIs, streams attendance logs,
' fingerprint templates or names into callzk, and logs progress to ListBox1. Workers touch
' controls only through the Set... helpers, which marshal to the form's thread with Invoke. Most
' workers finish by aborting newThread.
Imports System.Data.OleDb
Imports zkemkeeper
Imports System.Threading

Partial Public Class Dai_downloadG8

    ''' <summary>
    ''' The thread started by the last click of either button. Worker methods end by calling
    ''' newThread.Abort(), which acts on whichever thread this field refers to when that line runs.
    ''' Each click assigns a new thread here, except the family 4 download.
    ''' </summary>
    Dim newThread As Thread
    ''' <summary>
    ''' Declared as Double but used as an array bound and loop limit, which VB converts.
    ''' gTemplngEnrollData therefore gets indices 0 to 354, and gbytEnrollData gets 0 to 1770 (354 *
    ''' 5). The conversion loop in cmdAllEnrollG2Top1 runs 0 to 353, so it writes up to index 353 *
    ''' 5 + 4 = 1769.
    ''' </summary>
    Private Const DATASIZE As Double = 354
    ''' <summary>
    ''' Length of the space-filled string that EnrollG6Data hands to FK_GetEnrollDataWithString for
    ''' one template.
    ''' </summary>
    Private Const DATASIZEG6 As Integer = 7354
    ''' <summary>
    ''' Upper bound of gTempEnrollName, which gives that array 55 elements.
    ''' </summary>
    Private Const NAMESIZE As Integer = 54
    Public gGetState As Boolean
    ''' <summary>
    ''' Untyped, so it holds whatever GetEnrollData returns by reference in cmdAllEnrollG2Top1. It
    ''' is reset to Nothing before each finger and then indexed as an array through late binding.
    ''' Negative entries are overwritten with their absolute value during byte conversion.
    ''' </summary>
    Dim glngEnrollData 'As Object
    Dim gTemplngEnrollData(DATASIZE) As Long
    ''' <summary>
    ''' Passed as the final by-reference argument of the GetEnrollData calls.
    ''' </summary>
    Dim glngEnrollPData As Long
    ''' <summary>
    ''' Flat byte form of one template, five bytes per value of glngEnrollData. cmdAllEnrollG2Top1
    ''' fills it and passes it whole to INserUserINFOFBG8, and the same buffer is refilled for every
    ''' finger.
    ''' </summary>
    Dim gbytEnrollData(DATASIZE * 5) As Byte
    ''' <summary>
    ''' Field copies of machine settings. The download methods declare parameters named
    ''' mMachineNumber, which hide this field inside them.
    ''' </summary>
    Dim mMachineNumber As Long
    Dim mDeviceKind As Long
    Dim mDeviceVer As Long
    Dim mConvKind As Long
    Dim glngUserName 'As Object
    Dim gTempEnrollName(NAMESIZE) As Long
    ''' <summary>
    ''' Every database write of a log record, template or name in this class goes through this one
    ''' Zkmodule instance.
    ''' </summary>
    Dim callzk As New Zkmodule
    ''' <summary>
    ''' Shared by two methods. cmdAllShowLogzk skips Connect_Net while this is True. EnrollZkData
    ''' always reconnects, and sets it back to False when it disconnects.
    ''' </summary>
    Private bIsConnectedZk As Boolean
    ''' <summary>
    ''' Set from the connect results of SB100BPCA1.ConnectTcpip in the G2 methods and of
    ''' callGseries8.OpenCommPort in cmdAllGLogDataG2_1. cmdAllShowLogG2 skips connecting while it
    ''' is True.
    ''' </summary>
    Private bIsConnectedGseries As Boolean
    ''' <summary>
    ''' Result of callGseries8.OpenCommPort in the family 3 methods.
    ''' </summary>
    Private btConnectG8 As Boolean
    ''' <summary>
    ''' zkemkeeper connection used only by the family 1 methods cmdAllShowLogzk and EnrollZkData.
    ''' The instance lives as long as the form, so a connection opened on one click can be reused on
    ''' the next.
    ''' </summary>
    Private axCZKEM1 As New zkemkeeper.CZKEM

    Private axSeries2 As New callSeries2
    ''' <summary>
    ''' Backing fields for the write-only properties below. They are strings, but the worker methods
    ''' take Integer ports and machine numbers, so the Dowork wrappers convert them implicitly. A
    ''' blank or non-numeric value throws inside the wrapper, whose Catch ends the thread without
    ''' any message.
    ''' </summary>
    Dim G8IPval As String
    Dim G8Portval As String
    Dim G8MacNumval As String
    Dim G8IDsubval As String
    ''' <summary>
    ''' Family number, read with CInt by both click handlers: 1 is zkemkeeper, 2 the FK_ functions,
    ''' 3 callGseries8, and 4 SB100BPCA1 (with callGseries8 for templates and names). It is also
    ''' passed on as the type argument of INserUserINFOFBG8.
    ''' </summary>
    Dim G8Mtypeval As String
    Dim DownloadFlag As Boolean

    ''' <summary>
    ''' Write-only inputs. The caller must set them before clicking either button, because the
    ''' workers read only the backing fields.
    ''' </summary>
    Public WriteOnly Property G8IP() As String
        Set(ByVal value As String)
            G8IPval = value
        End Set
    End Property
    Public WriteOnly Property G8Port() As String
        Set(ByVal value As String)
            G8Portval = value
        End Set
    End Property
    Public WriteOnly Property G8MacNum() As String
        Set(ByVal value As String)
            G8MacNumval = value
        End Set
    End Property
    Public WriteOnly Property G8IDSub() As String
        Set(ByVal value As String)
            G8IDsubval = value
        End Set
    End Property
    Public WriteOnly Property G8MType() As String
        Set(ByVal value As String)
            G8Mtypeval = value
        End Set
    End Property


    ''' <summary>
    ''' CallUSER runs on the form's own thread here, so the grid of database users is filled before
    ''' the form first appears. Any failure leaves the grid empty without a message.
    ''' </summary>
    Private Sub Dai_downloadG8_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        Try
            ' Under Mono a hidden control gets its window on the thread that first shows it, and its
            ' InvokeRequired then sends the Set... helpers round in a loop; the marquee's window is made
            ' here, on the dialog's own thread.
            Dim progressHandle As IntPtr = ProgressBar1.Handle
            CallUSER()
            ' Lets queued window messages be handled before Load returns.
            Application.DoEvents()


        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Loads every row of USERINFO, copies Badgenumber and Name into a fresh two-column string
    ''' table, and binds it to DataGridView1 with Thai headers for code and name. It is called on
    ''' load and again by btbefordownoad right after that handler starts its worker, so it shows the
    ''' table as it stands then, not after the download. When the query returns no rows the grid
    ''' stays unbound, because DataSource is cleared first.
    ''' </summary>
    Private Sub CallUSER()
        Dim NewRows As DataRow
        Dim DtTable As New DataTable
        DtTable.Clear()
        DtTable.Columns.Add("Badgenumber", GetType(String))
        DtTable.Columns.Add("Name", GetType(String))

        DataGridView1.DataSource = Nothing
        Dim cmdRe As OleDbDataAdapter
        Dim Conn As OleDbConnection
        Dim ds As DataSet
        Try
            Dim strSql As String = ""
            Dim i As Integer
            ' The first connection object is replaced at once by one built from clsConn.strCon.
            Conn = New OleDbConnection
            Conn = New OleDbConnection(clsConn.strCon)
            ' Opened and closed by hand around Fill; the adapter would otherwise open and close a
            ' closed connection itself.
            If Conn.State = ConnectionState.Closed Then Conn.Open()
            strSql = "Select Badgenumber,Name From USERINFO "
            cmdRe = New OleDbDataAdapter(strSql, Conn)
            ds = New DataSet
            ' The result lands in ds.Tables(0), named Tdp, which the copy loop below reads by
            ' position.
            cmdRe.Fill(ds, "Tdp")
            If Conn.State = ConnectionState.Open Then Conn.Close()

            ' The copy loop runs only when the query returned rows, and each result row becomes
            ' one string row of the new table.
            If ds.Tables(0).Rows.Count <> 0 Then
                For i = 0 To ds.Tables(0).Rows.Count - 1
                    NewRows = DtTable.NewRow
                    NewRows("Badgenumber") = ds.Tables(0).Rows(i).Item("Badgenumber")
                    NewRows("Name") = ds.Tables(0).Rows(i).Item("Name")

                    DtTable.Rows.Add(NewRows)
                Next
                ' Header and width settings have their own Try, so a column problem still leaves
                ' the data bound.
                Try
                    DataGridView1.DataSource = DtTable
                    DataGridView1.Columns(0).HeaderText = "รหัส"
                    DataGridView1.Columns(1).HeaderText = "ชื่อ"
                    DataGridView1.Columns(0).Width = 80
                    DataGridView1.Columns(1).Width = 100
                Catch ex As Exception
                End Try
            End If
            ' Closes again after the earlier close; calling Close on a closed connection has no
            ' effect.
            Conn.Close()
            Conn.Dispose()
            Conn = Nothing
        Catch ex As Exception
            ' On any failure the connection is disposed if it was created.
            If Conn IsNot Nothing Then Conn.Dispose()
        End Try
    End Sub


    ''' <summary>
    ''' Family 3 download, run on a worker by DoworkG81. It reopens the callGseries8 port, then runs
    ''' up to three passes chosen by the check boxes: attendance logs (CheckBox1), fingerprint
    ''' templates (CheckBox2) and user names (CheckBox3). Each pass writes through callzk and logs
    ''' to ListBox1. A failed log read jumps on to the template pass. A failed user-list read jumps
    ''' to Label7 at the very end of the function. The normal end and any exception both re-enable
    ''' the controls, close the port and abort newThread.
    ''' </summary>
    Private Function cmdAllGLogData(ByVal sIpaddress As String, ByVal mPorts As Integer, ByVal mMachineNumber As Integer, ByVal sPw As Integer, Mtype As String)
        Dim mdwCardNo As Long, mdwVerifyMod As Long, mdwInOutMod As Long, mdwYear As Long
        Dim mdwMonth As Long, mdwDay As Long, mdwHour As Long, mdwMinute As Long, mdwBackupNumber As Long, mdwWorkCode As Long
        Dim mdwReserved As Long
        Dim sTime As String
        Dim iColor As Integer
        Dim mdwPrivilege As Long
        Dim mdwEnrollNumber As Long
        Dim mdwTmpLength As Long
        Dim mdwFingerIndex As Long
        Dim E5msg As String
        Dim mnPort As Integer

        Try
            ' Locks both buttons and the option group and shows the progress bar for the run; the
            ' steps at the end and at lableex undo this.
            SetButtonEnable(False, btbefordownoad)
            SetButtonEnable(False, btdownload)
            SetProgressEnable(True, ProgressBar1)
            SetGroupboxEnable(False, GroupBox1)
            SetLisboxText("เริ่มการเชื่อมต่อเครื่อง IP" & sIpaddress, ListBox1)
            Try
                ' Closes any port left open by an earlier run before opening a new one; errors
                ' here are ignored.
                callGseries8.CloseCommPort()
            Catch ex As Exception
            End Try

            Try
                callGseries8.EnableDevice(mMachineNumber, 1)
            Catch ex As Exception
            End Try
            ' A failure to open is only logged. The passes below still run and report their own
            ' read failures.
            btConnectG8 = callGseries8.OpenCommPort(mMachineNumber, 115200, mMachineNumber, sIpaddress, mPorts, 0, 1)
            If btConnectG8 = False Then
                SetLisboxText("เชื่อมต่อเครื่องไม่ได้... กรุณาตรวจสอบ", ListBox1)
            End If
            Dim readState As Boolean
            Try
                If CheckBox1.Checked = True Then
                    readState = callGseries8.ReadAllGLogData(mMachineNumber)
                    If readState = False Then
                        SetLisboxText("ไม่สามารถอ่านข้อมูลได้", ListBox1)
                        ' A failed log read skips straight to the template pass at pineV10.
                        GoTo pineV10
                    End If
                    If readState = True Then
                        SetLisboxText("เริ่มอ่านข้อมูล....", ListBox1)
                        ' Each successful call fills the by-reference fields with the next log
                        ' record, and the loop ends when the call returns False. Month, day, hour
                        ' and minute are padded with Format "0#", so 3 becomes 03.
                        While callGseries8.GetAllGLogData(mMachineNumber, mdwVerifyMod, mdwCardNo, mdwInOutMod, mdwReserved, mdwYear, mdwMonth, mdwDay, mdwHour, mdwMinute, mdwWorkCode)
                            Try
                                SetLisboxText("รหัสพนักงาน :" & mdwCardNo & " วันที่ :" & mdwYear & "/" & Format(mdwMonth, "0#") & "/" & Format(mdwDay, "0#") & " " & Format(mdwHour, "0#") & ":" & Format(mdwMinute, "0#"), ListBox1)
                                Dim state As Boolean
                                ' The verify mode is fixed at 1. The date is built from the
                                ' clock's fields as in the other log loops, and a record that fails
                                ' is skipped silently.
                                state = callzk.INserUserINFO(mdwCardNo, 1, mMachineNumber, New DateTime(mdwYear, mdwMonth, mdwDay, mdwHour, mdwMinute, 0), "", "")
                                If state = True Then
                                End If
                            Catch ex As Exception
                            End Try
                        End While
                        SetLisboxText("--อ่านข้อมูลเรียบร้อย---", ListBox1)
                    End If
                End If
            Catch ex As Exception
            End Try

pineV10:
            Try
                If CheckBox2.Checked = True Then
                    readState = callGseries8.ReadAllUserID(mMachineNumber)
                    If readState = False Then
                        SetLisboxText("ไม่สามารถอ่านข้อมูลได้", ListBox1)
                        ' Label7 is the last line of the function, so this jump returns at once.
                        GoTo Label7
                    End If
                    If readState = True Then
                        SetLisboxText("เริ่มอ่านข้อมูล...", ListBox1)
                        ' Walks the user list the device prepared in ReadAllUserID, one entry per
                        ' call, with that entry's finger index and template length.
                        While callGseries8.GetAllUserID(mMachineNumber, mdwEnrollNumber, mdwBackupNumber, mdwFingerIndex, mdwTmpLength, mdwPrivilege)
                            Try
                                ' Only entries with a finger index below 10 are fetched; others
                                ' are listed but not stored. The template comes back as the string
                                ' E5msg and is stored as its ASCII bytes, so any character above
                                ' 127 is saved as a question mark.
                                If mdwFingerIndex < 10 Then
                                    glngEnrollData = Nothing
                                    readState = callGseries8.GetEnrollData(mMachineNumber, mdwEnrollNumber, mdwBackupNumber, mdwFingerIndex, mdwTmpLength, E5msg, glngEnrollPData)
                                    Try
                                        Dim state As Boolean
                                        ' state starts False for each entry, so a failed
                                        ' GetEnrollData stores nothing and the loop moves on.
                                        If readState = True Then state = callzk.INserUserINFOFBG8(mdwEnrollNumber, Mtype, mMachineNumber, mdwFingerIndex, mdwTmpLength, StrToByteArray(E5msg))
                                        If state = True Then
                                        End If
                                    Catch ex As Exception
                                    End Try
                                    mdwTmpLength = 0
                                End If
                            Catch ex As Exception
                            End Try
                            ' Logged for every user-list entry, whether or not a template was
                            ' fetched.
                            SetLisboxText("รห้สพนักงาน   : " & mdwEnrollNumber & " รหัสลายนิ้วมือ    : " & mdwFingerIndex, ListBox1)
                        End While
                        SetLisboxText("--อ่านข้อมูลเรียบร้อย---", ListBox1)
                    End If
                End If
            Catch ex As Exception
            End Try

            ' Name pass. This block has no Try of its own, so an exception from ReadAllUserID
            ' falls to the outer Catch and the lableex cleanup.
            If CheckBox3.Checked = True Then
                Dim StrName As String = ""
                readState = callGseries8.ReadAllUserID(mMachineNumber)
                If readState = False Then
                    SetLisboxText("ไม่สามารถอ่านข้อมูลได้", ListBox1)
                    GoTo Label7
                Else
                    While callGseries8.GetAllUserID(mMachineNumber, mdwEnrollNumber, mdwBackupNumber, mdwFingerIndex, mdwTmpLength, mdwPrivilege)
                        Try
                            ' mnPort is never assigned, so 0 is passed as the first argument.
                            readState = callGseries8.GetUserName(mnPort, mMachineNumber, mdwEnrollNumber, mdwVerifyMod, StrName)
                            ' Only non-empty names are written to the database; a blank name is
                            ' only reported.
                            If StrName <> "" Then
                                SetLisboxText("รหัส :" & mdwEnrollNumber & "ชื่อ:" & StrName, ListBox1)
                                callzk.INserUserINFOName(mdwEnrollNumber, StrName)
                            Else
                                SetLisboxText("รหัส :" & mdwEnrollNumber & "ชื่อ: ว่าง", ListBox1)
                            End If
                        Catch ex As Exception
                        End Try
                    End While
                    SetLisboxText("--อ่านข้อมูลเรียบร้อย---", ListBox1)
                End If
            End If

            ' Normal end: restore the controls, close the port and abort the worker thread, which
            ' is the last step of a normal run.
            SetButtonEnable(True, btbefordownoad)
            SetButtonEnable(True, btdownload)
            SetProgressEnable(False, ProgressBar1)
            SetGroupboxEnable(True, GroupBox1)

            Try
                callGseries8.CloseCommPort()
            Catch ex As Exception

            End Try
            newThread.Abort()


        Catch ex As Exception
            ' Any exception leaves through lableex, which restores the controls, closes the port
            ' and aborts the thread.
            GoTo lableex
        End Try
        Exit Function
lableex:
        SetButtonEnable(True, btbefordownoad)
        SetButtonEnable(True, btdownload)
        SetProgressEnable(False, ProgressBar1)
        SetGroupboxEnable(True, GroupBox1)

        Try
            callGseries8.CloseCommPort()
        Catch ex2 As Exception
        End Try
        newThread.Abort()

Label7:



    End Function
    ''' <summary>
    ''' Family 4 attendance-log download through SB100BPCA1. DoworkG21 calls it on the form's thread
    ''' when CheckBox1 is ticked. It connects over TCP and streams every log record into callzk with
    ''' verify mode 1. It always falls through to SetLabel, so the finished message and the control
    ''' restore run on success, on a failed connection and after an exception. It does not
    ''' disconnect; cmdAllGLogDataG2_1 disconnects SB100BPCA1 first when it runs next.
    ''' </summary>
    Private Function cmdAllGLogDataG2(ByVal sIpaddress As String, ByVal mPorts As Integer, ByVal mMachineNumber As Integer, ByVal sPw As Integer, Mtype As String)
        Dim mdwCardNo As Integer, mdwVerifyMod As Integer, mdwInOutMod As Integer, mdwEMachineNumber As Integer
        Dim mdwMonth As Integer, mdwDay As Integer, mdwHour As Integer, mdwMinute As Integer

        Dim GG2State As Boolean


        Try
            SetButtonEnable(False, btbefordownoad)
            SetButtonEnable(False, btdownload)
            SetProgressEnable(True, ProgressBar1)
            SetGroupboxEnable(False, GroupBox1)
            SetLisboxText("เริ่มการเชื่อมต่อเครื่อง IP" & sIpaddress, ListBox1)

            ' A False result restores the controls and jumps to SetLabel, which logs the finished
            ' message after the failure message.
            bIsConnectedGseries = SB100BPCA1.ConnectTcpip(mMachineNumber, sIpaddress, mPorts, 0)
            If bIsConnectedGseries = False Then
                SetButtonEnable(True, btbefordownoad)
                SetButtonEnable(True, btdownload)
                SetProgressEnable(False, ProgressBar1)
                SetGroupboxEnable(True, GroupBox1)
                SetLisboxText("เชื่อมต่อเครื่องไม่ได้...", ListBox1)
                GoTo SetLabel
            End If


            Dim machineyear As Integer
            Dim machinemonth As Integer
            Dim machineday As Integer
            Dim machinehour As Integer
            Dim machineminute As Integer
            Try
                If CheckBox1.Checked = True Then
                    GG2State = SB100BPCA1.ReadAllGLogData(mMachineNumber)
                    If GG2State = False Then
                        SetLisboxText("ไม่สามารถอ่านข้อมูลได้", ListBox1)
                    End If
                    If GG2State = True Then
                        SetLisboxText("เริ่มอ่านข้อมูล....", ListBox1)
                        ' Each call fills the machine date fields with the next record until it
                        ' returns False. The year is shown as a plain number, and the other parts
                        ' are padded to two digits.
                        While SB100BPCA1.GetAllGLogData(mMachineNumber, mdwVerifyMod, mdwCardNo, mdwInOutMod, mdwEMachineNumber, machineyear, machinemonth, machineday, machinehour, machineminute)
                            Try
                                SetLisboxText("รหัสพนักงาน :" & mdwCardNo & " วันที่ :" & machineyear & "/" & Format(machinemonth, "0#") & "/" & Format(machineday, "0#") & " " & Format(machinehour, "0#") & ":" & Format(machineminute, "0#"), ListBox1)
                                Dim state As Boolean
                                ' New DateTime throws for an impossible date such as month 13, and
                                ' the surrounding Try then skips only that record.
                                state = callzk.INserUserINFO(mdwCardNo, 1, mMachineNumber, New DateTime(machineyear, machinemonth, machineday, machinehour, machineminute, 0), "", "")
                                If state = True Then
                                End If
                            Catch ex As Exception
                            End Try
                        End While
                        SetLisboxText("--อ่านข้อมูลเรียบร้อย---", ListBox1)
                    End If
                End If
            Catch ex As Exception

            End Try


            ' These restores run again at SetLabel below; setting the same state twice has no
            ' further effect.
            SetButtonEnable(True, btbefordownoad)
            SetButtonEnable(True, btdownload)
            SetProgressEnable(False, ProgressBar1)
            SetGroupboxEnable(True, GroupBox1)

        Catch ex As Exception
        End Try
SetLabel:
        SetLisboxText("--อ่านข้อมูลเรียบร้อย---", ListBox1)
        SetButtonEnable(True, btbefordownoad)
        SetButtonEnable(True, btdownload)
        SetProgressEnable(False, ProgressBar1)
        SetGroupboxEnable(True, GroupBox1)
    End Function
    ''' <summary>
    ''' Downloads templates from a family 4 device as arrays of numbers; it runs only when CheckBox1
    ''' is ticked. For every user from GetAllUserID it tries finger indexes 0 to 9. Each template is
    ''' fetched into glngEnrollData, sent back with SetEnrollData, packed into gbytEnrollData at
    ''' five bytes per value, and stored through callzk. The device is disabled during the read and
    ''' re-enabled afterwards. Label1 then disconnects and disposes SB100BPCA1 on every path,
    ''' including a failed connection.
    ''' </summary>
    Private Function cmdAllEnrollG2Top1(ByVal sIpaddress As String, ByVal mPorts As Integer, ByVal mMachineNumber As Integer, ByVal sPw As Integer, Mtype As String)
        Dim mdwCardNo As Integer
        Dim mdwVerifyMod As Integer
        Dim mdwEnrollNumber As Integer
        Dim mdwTmpLength As Integer
        Dim mdwFingerIndex As Integer
        Dim GG2State As Boolean
        Dim testdBL As Double
        Dim sEnrollData As String

        Dim mnMachineNumber As Integer
        Dim mnEnrollNumber, mnEnable As Integer
        Dim mnErrorCode As Integer
        Dim mstrTemplate64, mstrCardNumber, mstrPassword As String
        Dim mstrTemplate2, mstrTemplate3 As String
        Dim blnEnabled As Boolean


        Try
            SetLisboxText("เริ่มการเชื่อมต่อเครื่อง IP" & sIpaddress, ListBox1)
            bIsConnectedGseries = SB100BPCA1.ConnectTcpip(mMachineNumber, sIpaddress, mPorts, 0)
            If bIsConnectedGseries = False Then
                SetLisboxText("เชื่อมต่อเครื่องไม่ได้...", ListBox1)
                GoTo Label1
            End If
            Try
                ' The result of this enable is discarded, and the pass below disables the device
                ' again while templates are read.
                GG2State = SB100BPCA1.EnableDevice(mMachineNumber, 1)
            Catch ex As Exception
            End Try

            Try
                If CheckBox1.Checked = True Then
                    SB100BPCA1.EnableDevice(mMachineNumber, 0)
                    GG2State = SB100BPCA1.ReadAllUserID(mMachineNumber)
                    If GG2State = False Then
                        SetLisboxText("ไม่สามารถอ่านข้อมูลได้", ListBox1)
                    End If
                    If GG2State = True Then

                        SetLisboxText("เริ่มอ่านข้อมูล....", ListBox1)
                        While SB100BPCA1.GetAllUserID(mMachineNumber, mdwCardNo, mdwEnrollNumber, mdwFingerIndex, mdwTmpLength, mdwVerifyMod)
                            Try
                                ' The For loop overwrites the finger index that GetAllUserID
                                ' returned, so all ten fingers are tried for each entry. A fetch
                                ' that returns False just moves on to the next finger.
                                For mdwFingerIndex = 0 To 9 Step 1
                                    glngEnrollData = Nothing
                                    ' Down load Template from Device
                                    Try
                                        GG2State = SB100BPCA1.GetEnrollData(mMachineNumber, mdwCardNo, mdwEnrollNumber, mdwFingerIndex, mdwTmpLength, glngEnrollData, glngEnrollPData)
                                    Catch ex As Exception
                                    End Try
                                    If GG2State = True Then

                                        Try
                                            ' Upload Template to Device
                                            GG2State = SB100BPCA1.SetEnrollData(mMachineNumber, mdwCardNo, mMachineNumber, mdwFingerIndex, mdwTmpLength, glngEnrollData, 0)
                                        Catch ex As Exception

                                        End Try

                                        ' Convert Tempalte to Byte Array
                                        For testdBL = 0 To DATASIZE - 1 Step 1

                                            ' Each value becomes five bytes: a flag (1 for zero or
                                            ' positive, 0 for negative), then the absolute value
                                            ' in four bytes, most significant first. For -300:
                                            ' flag 0, then 300 \ 16777216 = 0, (300 \ 65536) Mod
                                            ' 256 = 0, (300 \ 256) Mod 256 = 1, and 300 Mod 256 =
                                            ' 44, giving 0,0,0,1,44. A magnitude of 2^32 or more
                                            ' overflows the first CType to Byte. The Try around
                                            ' the finger loop then drops the rest of that user.
                                            gbytEnrollData(testdBL * 5) = 1 ' Putting Flag=1 Byte per Enroll data
                                            If (glngEnrollData(testdBL) < 0) Then
                                                gbytEnrollData(testdBL * 5) = 0
                                                ' The absolute value is written back into
                                                ' glngEnrollData itself, so after conversion the
                                                ' array no longer holds the sign.
                                                glngEnrollData(testdBL) = Math.Abs(glngEnrollData(testdBL))
                                            End If
                                            gbytEnrollData(testdBL * 5 + 1) = CType(((glngEnrollData(testdBL) \ &H100) \ &H100) \ &H100, Byte)
                                            gbytEnrollData(testdBL * 5 + 2) = CType(((glngEnrollData(testdBL) \ &H100) \ &H100) Mod &H100, Byte)
                                            gbytEnrollData(testdBL * 5 + 3) = CType(((glngEnrollData(testdBL) \ &H100) Mod &H100), Byte)
                                            gbytEnrollData(testdBL * 5 + 4) = CType(glngEnrollData(testdBL) Mod &H100, Byte)

                                        Next testdBL
                                        ' Logs only the finger index, implicitly converted to
                                        ' text.
                                        SetLisboxText(mdwFingerIndex, ListBox1)
                                        Try
                                            Dim state As Boolean
                                            state = callzk.INserUserINFOFBG8(mdwCardNo, Mtype, mMachineNumber, mdwFingerIndex, mdwTmpLength, gbytEnrollData)
                                            If state = True Then
                                            End If
                                        Catch ex As Exception
                                        End Try


                                    End If

                                Next mdwFingerIndex
                            Catch ex As Exception
                            End Try

                        End While
                        ' Re-enables the device after the user walk; Label1 enables it once more
                        ' on the way out.
                        SB100BPCA1.EnableDevice(mMachineNumber, 1)
                        SetLisboxText("--อ่านข้อมูลเรียบร้อย---", ListBox1)
                    End If
                End If
            Catch ex As Exception
            End Try

        Catch ex As Exception
        End Try
' Reached on every path: success, a failed connection or an exception. It re-enables the device,
' then disconnects and disposes SB100BPCA1.
Label1:
        SetLisboxText("--อ่านข้อมูลเรียบร้อย---", ListBox1)
        SB100BPCA1.EnableDevice(mMachineNumber, 1)
        SB100BPCA1.Disconnect()

        SB100BPCA1.Dispose()
    End Function
    ''' <summary>
    ''' Family 4 template and name download. DoworkG21 calls it on the form's thread when CheckBox2
    ''' or CheckBox3 is ticked. It first disconnects and disposes SB100BPCA1, then talks to the same
    ''' device through callGseries8. The device is disabled around each pass and enabled again after
    ''' it. Jumps to Label3 return at once. An exception goes to ex, which re-enables the device and
    ''' the controls. This method does not abort newThread.
    ''' </summary>
    Private Function cmdAllGLogDataG2_1(ByVal sIpaddress As String, ByVal mPorts As Integer, ByVal mMachineNumber As Integer, ByVal sPw As Integer, Mtype As String)
        Dim mdwCardNo As Long, mdwVerifyMod As Long, mdwInOutMod As Long, mdwYear As Long
        Dim mdwMonth As Long, mdwDay As Long, mdwHour As Long, mdwMinute As Long, mdwSecond As Long, mdwWorkCode As Long
        Dim mdwReserved As Long
        Dim sTime As String
        Dim iColor As Integer
        Dim mdwErrorCode As Long
        Dim mdwEnrollNumber As Long
        Dim mdwTmpLength As Long
        Dim mdwFingerIndex As Long
        Dim E5msg As String
        Dim mnPort As Integer

        Try
            ' Restores and then immediately locks the controls; the second block sets the state
            ' that holds during the run.
            SetButtonEnable(True, btbefordownoad)
            SetButtonEnable(True, btdownload)
            SetProgressEnable(False, ProgressBar1)
            SetGroupboxEnable(True, GroupBox1)

            SetButtonEnable(False, btbefordownoad)
            SetButtonEnable(False, btdownload)
            SetProgressEnable(True, ProgressBar1)
            SetGroupboxEnable(False, GroupBox1)
            SetLisboxText("เริ่มการเชื่อมต่อเครื่อง IP" & sIpaddress, ListBox1)
            Dim readState As Boolean
            '----Test G2
            Try
                ' Closes the SB100BPCA1 session that cmdAllGLogDataG2 leaves open when CheckBox1
                ' was also ticked; errors are ignored.
                SB100BPCA1.Disconnect()
                SB100BPCA1.Dispose()
            Catch ex As Exception

            End Try
            Try
                ' bIsConnectedGseries now records this callGseries8 connection. A failure is only
                ' logged.
                bIsConnectedGseries = callGseries8.OpenCommPort(mMachineNumber, 115200, mMachineNumber, sIpaddress, mPorts, 0, 1)
            Catch ex As Exception

            End Try

            If bIsConnectedGseries = False Then
                SetLisboxText("เชื่อมต่อเครื่องไม่ได้...", ListBox1)

            End If
            Try
                readState = callGseries8.EnableDevice(mMachineNumber, 1)
            Catch ex As Exception

            End Try
            ' Processes pending window messages once, so the list box can show the messages so far
            ' while this method holds the form's thread.
            System.Windows.Forms.Application.DoEvents()


            Try
                If CheckBox2.Checked = True Then
                    ' G8MacNumval is the text that DoworkG21 converted into mMachineNumber, so
                    ' both name the same machine; it is converted again here.
                    callGseries8.EnableDevice(G8MacNumval, 0)
                    readState = callGseries8.ReadAllUserID(mMachineNumber)
                    If readState = False Then
                        SetLisboxText("ไม่สามารถอ่านข้อมูลได้", ListBox1)
                        GoTo Label3
                    End If
                    If readState = True Then
                        SetLisboxText("เริ่มอ่านข้อมูล...", ListBox1)
                        ' Each call returns the next user-list entry. Entries with a finger index
                        ' of 10 or more are listed but not fetched.
                        While callGseries8.GetAllUserID(mMachineNumber, mdwCardNo, mMachineNumber, mdwFingerIndex, mdwTmpLength, mdwVerifyMod)
                            Try
                                If mdwFingerIndex < 10 Then
                                    glngEnrollData = Nothing
                                    readState = callGseries8.GetEnrollData(mMachineNumber, mdwCardNo, mMachineNumber, mdwFingerIndex, mdwTmpLength, E5msg, glngEnrollPData)
                                    Try
                                        Dim state As Boolean
                                        ' The template string is stored as ASCII bytes, with the
                                        ' type text passed in as Mtype.
                                        If readState = True Then state = callzk.INserUserINFOFBG8(mdwCardNo, Mtype, mMachineNumber, mdwFingerIndex, mdwTmpLength, StrToByteArray(E5msg))
                                        If state = True Then
                                        End If
                                    Catch ex As Exception

                                    End Try
                                End If
                            Catch ex As Exception

                            End Try
                            SetLisboxText("รห้สพนักงาน   : " & mdwCardNo & " รหัสลายนิ้วมือ    : " & mdwFingerIndex, ListBox1)
                        End While
                        SetLisboxText("--อ่านข้อมูลเรียบร้อย---", ListBox1)
                    End If
                End If
                ' Re-enables the device after the template step, whether or not CheckBox2 was
                ' ticked.
                callGseries8.EnableDevice(G8MacNumval, 1)
            Catch ex As Exception

            End Try

            If CheckBox3.Checked = True Then
                Dim StrName As String = ""
                callGseries8.EnableDevice(G8MacNumval, 0)
                readState = callGseries8.ReadAllUserID(mMachineNumber)
                If readState = False Then
                    SetLisboxText("ไม่สามารถอ่านข้อมูลได้", ListBox1)
                    GoTo Label3
                Else
                    While callGseries8.GetAllUserID(mMachineNumber, mdwCardNo, mdwEnrollNumber, mdwFingerIndex, mdwTmpLength, mdwVerifyMod)
                        Try
                            ' Both mnPort and mdwReserved are never assigned, so 0 goes into those
                            ' two positions.
                            readState = callGseries8.GetUserName(mnPort, mMachineNumber, mdwCardNo, mdwReserved, StrName)
                            If StrName <> "" Then
                                SetLisboxText("รหัส :" & mdwCardNo & "ชื่อ:" & StrName, ListBox1)
                                callzk.INserUserINFOName(mdwCardNo, StrName)
                            Else
                                SetLisboxText("รหัส :" & mdwCardNo & "ชื่อ: ว่าง", ListBox1)
                            End If
                        Catch ex As Exception
                        End Try
                    End While
                    SetLisboxText("--อ่านข้อมูลเรียบร้อย---", ListBox1)
                    callGseries8.EnableDevice(G8MacNumval, 1)
                End If
            End If


            SetButtonEnable(True, btbefordownoad)
            SetButtonEnable(True, btdownload)
            SetProgressEnable(False, ProgressBar1)
            SetGroupboxEnable(True, GroupBox1)

        Catch ex2 As Exception
            GoTo ex
        End Try
' Both Label3 and the normal end return through Exit Function, so the code at ex runs only after
' an exception.
Label3:

        Exit Function
ex:
        callGseries8.EnableDevice(mMachineNumber, 1)
        SetButtonEnable(True, btbefordownoad)
        SetButtonEnable(True, btdownload)
        SetProgressEnable(False, ProgressBar1)
        SetGroupboxEnable(True, GroupBox1)


    End Function

    ''' <summary>
    ''' Family 3 user listing, run on a worker by DoworkG8. It reopens the callGseries8 port and
    ''' asks the device for its user list. It adds one grid row per enroll number to DataGridView3,
    ''' rebinding the whole table and re-ticking column 0 after every new row so the list visibly
    ''' grows. Rows hold the number, machine, IP and port as text. Normal runs and the ex label both
    ''' restore the controls, close the port and abort the thread.
    ''' </summary>
    Private Function cmdAllShowLog(ByVal sIpaddress As String, ByVal mPorts As Integer, ByVal mMachineNumber As Integer, ByVal sPw As Integer)
        Dim sdwEnrollNumber As Long
        Dim sName As String
        Dim sPassword As String
        Dim iPrivilege As Long
        Dim bEnabled As Boolean
        Dim DtTable As New DataTable
        DtTable.Columns.Add("Badgenumber", GetType(String))
        DtTable.Columns.Add("Machine", GetType(String))
        DtTable.Columns.Add("IP", GetType(String))
        DtTable.Columns.Add("Port", GetType(String))

        DtTable.Clear()
        Dim NewRows As DataRow
        Dim iGridRowCount As Integer
        Dim sdwFingerIndex As Long
        Dim iTmpLength As Long
        Dim sdwEnrollNumbercheck As Integer
        Dim blChkLoad As Boolean
        Dim mretuns As Boolean

        Try

            SetButtonEnable(False, btbefordownoad)
            SetButtonEnable(False, btdownload)
            SetProgressEnable(True, ProgressBar1)
            SetGroupboxEnable(False, GroupBox1)
            SetLisboxText("เริ่มการเชื่อมต่อเครื่อง IP" & sIpaddress, ListBox1)
            Try
                callGseries8.CloseCommPort()
            Catch ex As Exception
            End Try

            Try
                callGseries8.EnableDevice(mMachineNumber, 1)
            Catch ex As Exception
            End Try
            btConnectG8 = callGseries8.OpenCommPort(mMachineNumber, 115200, mMachineNumber, sIpaddress, mPorts, 0, 1)
            If btConnectG8 = False Then
                SetLisboxText("เชื่อมต่อเครื่องไม่ได้... กรุณาตรวจสอบ", ListBox1)
                ' A failed open goes to ex, which logs the end message, restores the controls and
                ' closes the port.
                GoTo ex
            End If

            ' The machine number here is the raw G8MacNumval text, the same value the parameter
            ' was converted from.
            mretuns = callGseries8.ReadAllUserID(G8MacNumval)
            If mretuns = False Then
                SetLisboxText("ไม่สามารถอ่านข้อมูลได้", ListBox1)
                SetButtonEnable(True, btbefordownoad)
                SetButtonEnable(True, btdownload)
                SetProgressEnable(False, ProgressBar1)
                SetGroupboxEnable(True, GroupBox1)
                newThread.Abort()
                GoTo ex
            End If
            If mretuns = True Then
                SetLisboxText("อ่านข้อมูล...", ListBox1)


                ' Starts at 99999999, so the first entry makes a row unless it is itself 99999999.
                ' After that, only a change from the previous entry adds a row. The sequence 5, 5,
                ' 7, 5 gives rows 5, 7, 5, because only adjacent repeats are merged.
                sdwEnrollNumbercheck = 99999999
                While callGseries8.GetAllUserID(mMachineNumber, sdwEnrollNumber, mMachineNumber, sdwFingerIndex, iTmpLength, iPrivilege)
                    SetLisboxText("รหัส :" & sdwEnrollNumber, ListBox1)

                    Try
                        If sdwEnrollNumbercheck <> sdwEnrollNumber Then
                            NewRows = DtTable.NewRow
                            NewRows("Badgenumber") = sdwEnrollNumber
                            NewRows("Machine") = mMachineNumber
                            NewRows("IP") = sIpaddress
                            NewRows("Port") = mPorts
                            DtTable.Rows.Add(NewRows)
                            ' Rebinds the whole growing table for each new row;
                            ' SetGridViewRealtime marshals to the form's thread.
                            SetGridViewRealtime(DtTable, DataGridView3)
                            Try
                                GridCheckTrue(DataGridView3, 0)
                            Catch ex As Exception

                            End Try

                        End If
                        sdwEnrollNumbercheck = sdwEnrollNumber
                    Catch ex As Exception

                    End Try


                End While
            End If
            SetLisboxText("---อ่านข้อมูลเรียบร้อยแล้ว---", ListBox1)
            SetButtonEnable(True, btbefordownoad)
            SetButtonEnable(True, btdownload)
            SetProgressEnable(False, ProgressBar1)
            SetGroupboxEnable(True, GroupBox1)
            Try
                callGseries8.CloseCommPort()
            Catch ex As Exception
            End Try
            newThread.Abort()
        Catch ex As Exception
            GoTo ex
        End Try
        Exit Function
ex:
        SetLisboxText("--สิ้นสุดการอ่านข้อมูล--", ListBox1)
        SetButtonEnable(True, btbefordownoad)
        SetButtonEnable(True, btdownload)
        SetProgressEnable(False, ProgressBar1)
        SetGroupboxEnable(True, GroupBox1)
        Try
            callGseries8.CloseCommPort()
        Catch ex2 As Exception
        End Try
        newThread.Abort()

    End Function
    ''' <summary>
    ''' Family 4 user listing through SB100BPCA1, run on a worker by DoworkG2. It builds the same
    ''' grid rows with the same adjacent-duplicate rule as cmdAllShowLog. It does not disconnect at
    ''' the end.
    ''' </summary>
    Private Function cmdAllShowLogG2(ByVal sIpaddress As String, ByVal mPorts As Integer, ByVal mMachineNumber As Integer, ByVal sPw As Integer)
        Dim sdwEnrollNumber As Long
        Dim sName As String
        Dim sPassword As String
        Dim iPrivilege As Long
        Dim bEnabled As Boolean
        Dim DtTable As New DataTable
        DtTable.Columns.Add("Badgenumber", GetType(String))
        DtTable.Columns.Add("Machine", GetType(String))
        DtTable.Columns.Add("IP", GetType(String))
        DtTable.Columns.Add("Port", GetType(String))

        DtTable.Clear()
        Dim NewRows As DataRow
        Dim iGridRowCount As Integer
        Dim sdwFingerIndex As Long
        Dim iTmpLength As Long
        Dim sdwEnrollNumbercheck As Integer
        Dim blChkLoad As Boolean
        Dim mretuns As Boolean

        Try
            SetButtonEnable(False, btbefordownoad)
            SetButtonEnable(False, btdownload)
            SetProgressEnable(True, ProgressBar1)
            SetGroupboxEnable(False, GroupBox1)
            SetLisboxText("เริ่มการเชื่อมต่อเครื่อง IP" & sIpaddress, ListBox1)
            ' A True flag from an earlier family 4 connect skips ConnectTcpip and uses that
            ' session as it is.
            If bIsConnectedGseries = True Then
                SetLisboxText("เชื่อมต่อแล้ว เริ่มอ่านข้อมูล...", ListBox1)
            Else

                bIsConnectedGseries = SB100BPCA1.ConnectTcpip(mMachineNumber, sIpaddress, mPorts, 0)
                If bIsConnectedGseries = False Then
                    SetLisboxText("เชื่อมต่อเครื่องไม่ได้...", ListBox1)
                    GoTo ex
                End If
            End If
            ' ReadAllUserID gets the raw G8MacNumval text. A False result is logged, and the
            ' method goes straight to the finished message without touching the grid.
            mretuns = SB100BPCA1.ReadAllUserID(G8MacNumval)
            If mretuns = False Then
                SetLisboxText("ไม่สามารถอ่านข้อมูลได้", ListBox1)
            End If
            If mretuns = True Then
                SetLisboxText("อ่านข้อมูล...", ListBox1)


                sdwEnrollNumbercheck = 99999999
                While SB100BPCA1.GetAllUserID(mMachineNumber, sdwEnrollNumber, mMachineNumber, sdwFingerIndex, iTmpLength, iPrivilege)
                    SetLisboxText("รหัส :" & sdwEnrollNumber, ListBox1)

                    Try
                        If sdwEnrollNumbercheck <> sdwEnrollNumber Then
                            NewRows = DtTable.NewRow
                            NewRows("Badgenumber") = sdwEnrollNumber
                            NewRows("Machine") = mMachineNumber
                            NewRows("IP") = sIpaddress
                            NewRows("Port") = mPorts
                            DtTable.Rows.Add(NewRows)
                            SetGridViewRealtime(DtTable, DataGridView3)
                            Try
                                GridCheckTrue(DataGridView3, 0)
                            Catch ex As Exception

                            End Try

                        End If
                        sdwEnrollNumbercheck = sdwEnrollNumber
                    Catch ex As Exception

                    End Try


                End While
            End If
            SetLisboxText("---อ่านข้อมูลเรียบร้อยแล้ว---", ListBox1)
            SetButtonEnable(True, btbefordownoad)
            SetButtonEnable(True, btdownload)
            SetProgressEnable(False, ProgressBar1)
            SetGroupboxEnable(True, GroupBox1)
            newThread.Abort()
        Catch ex As Exception
            GoTo ex
        End Try
        Exit Function
ex:
        SetLisboxText("--สิ้นสุดการอ่านข้อมูล--", ListBox1)
        SetButtonEnable(True, btbefordownoad)
        SetButtonEnable(True, btdownload)
        SetProgressEnable(False, ProgressBar1)
        SetGroupboxEnable(True, GroupBox1)
        newThread.Abort()

    End Function
    ''' <summary>
    ''' Appends one line to a list box and selects it, which scrolls the list to the newest message.
    ''' From a worker thread it wraps itself in a SetListCallback and calls Me.Invoke, which blocks
    ''' the worker until the form's thread has added the line. Any exception is swallowed, so the
    ''' download carries on without the message.
    ''' </summary>
    Private Sub SetLisboxText(ByVal text As String, ByVal obj As ListBox)
        Try
            If obj.InvokeRequired Then
                Dim d As New SetListCallback(AddressOf SetLisboxText)
                Me.Invoke(d, New Object() {text, obj})
            Else
                obj.Items.Add(text)
                obj.SelectedIndex = obj.Items.Count - 1
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Same Invoke pattern as SetLisboxText, setting a text box's Text.
    ''' </summary>
    Private Sub SetTextbox(ByVal [text] As String, ByVal obj As TextBox)
        Try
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
    ''' Same Invoke pattern, setting a label's Text.
    ''' </summary>
    Private Sub SetLabelbox(ByVal [text] As String, ByVal obj As Label)
        Try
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
    ''' Enables or disables a button from any thread, using the same Invoke pattern.
    ''' </summary>
    Private Sub SetButtonEnable(ByVal [text] As Boolean, ByVal obj As Button)
        Try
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
    ''' Despite its name, this shows or hides the progress bar through Visible. Workers pass True at
    ''' the start of a run and False at the end.
    ''' </summary>
    Private Sub SetProgressEnable(ByVal [text] As Boolean, ByVal obj As ProgressBar)
        Try
            If obj.InvokeRequired Then
                Dim d As New ProgressEnable(AddressOf SetProgressEnable)
                Me.Invoke(d, New Object() {[text], obj})
            Else
                obj.Visible = [text]
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Enables or disables the whole option group, so the check boxes cannot change while a run is
    ''' in progress.
    ''' </summary>
    Private Sub SetGroupboxEnable(ByVal [text] As Boolean, ByVal obj As GroupBox)
        Try
            If obj.InvokeRequired Then
                Dim d As New GroupboxEnable(AddressOf SetGroupboxEnable)
                Me.Invoke(d, New Object() {[text], obj})
            Else
                obj.Enabled = [text]
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Rebinds a grid to the given table on the form's thread. It stretches the grid to the primary
    ''' screen's working width less 208 pixels, so a 1920-pixel work area gives 1712. It titles
    ''' columns 1 to 4, leaving column 0 for the tick column that the selection code reads. Widths
    ''' go to columns 0 to 3 only, so column 4 keeps its default. There is no Try here, so a failure
    ''' reaches the caller's Catch.
    ''' </summary>
    Private Sub SetGridViewRealtime(ByVal text1 As DataTable, ByVal obj1 As DataGridView)

        If obj1.InvokeRequired Then
            Dim d As New SetGridCallbackRealtime(AddressOf SetGridViewRealtime)
            Me.Invoke(d, New Object() {text1, obj1})
        Else
            obj1.DataSource = Nothing
            obj1.Width = System.Windows.Forms.Screen.PrimaryScreen.WorkingArea.Width - 208

            obj1.DataSource = text1
            With obj1
                .Columns(1).HeaderText = "รหัส"
                .Columns(0).Width = 60
                .Columns(2).HeaderText = "เครื่อง"
                .Columns(1).Width = 80
                .Columns(3).HeaderText = "IP Address"
                .Columns(2).Width = 120
                .Columns(4).HeaderText = "Ports"
                .Columns(3).Width = 100
            End With
            Try
                obj1.Columns.Item(0).CellTemplate.Value = True
            Catch ex As Exception

            End Try
        End If
    End Sub
    ''' <summary>
    ''' Ticks column 0 of every row in DataGridView3.
    ''' </summary>
    Private Sub btselects_Click(sender As System.Object, e As System.EventArgs) Handles btselects.Click
        Try
            For i As Integer = 0 To DataGridView3.Rows.Count - 1 Step 1
                DataGridView3.Rows(i).Cells(0).Value = True
            Next
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Clears the tick in column 0 of every row.
    ''' </summary>
    Private Sub btcancel_Click(sender As System.Object, e As System.EventArgs) Handles btcancel.Click
        Try
            For i As Integer = 0 To DataGridView3.Rows.Count - 1 Step 1
                DataGridView3.Rows(i).Cells(0).Value = False
            Next
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Ticks column index of every row, so each listed user starts selected. Called from worker
    ''' threads, so it marshals itself like the Set... helpers.
    ''' </summary>
    Private Sub GridCheckTrue(ByVal obj As DataGridView, ByVal index As Integer)
        If obj.InvokeRequired Then
            Dim d As New GridCheck(AddressOf GridCheckTrue)
            Me.Invoke(d, New Object() {obj, index})
        Else
            For i As Integer = 0 To obj.Rows.Count - 1 Step 1
                obj.Rows(i).Cells(index).Value = True
            Next
        End If
    End Sub


    Private Sub BackgroundWorker1_ProgressChanged(ByVal sender As System.Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) _
            Handles BackgroundWorker1.ProgressChanged

    End Sub

    Private Sub bgrLongProcess_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) _
            Handles BackgroundWorker1.RunWorkerCompleted

    End Sub

    ''' <summary>
    ''' Busy loop of 10,000 outer steps, each spinning 10,000 empty inner steps, that checks for
    ''' cancellation once per outer step. ReportProgress takes an Integer, so 100 * i / 10000 is
    ''' rounded to even: i = 50 gives 0.5 → 0, i = 150 gives 1.5 → 2, and i = 10000 gives 100.
    ''' ReportProgress throws unless WorkerReportsProgress is set on the worker.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        For i As Integer = 1 To 10000 Step 1
            For j As Integer = 1 To 10000 Step 1
            Next

            If BackgroundWorker1.CancellationPending = True Then Exit For
            BackgroundWorker1.ReportProgress(100 * i / 10000)
        Next
    End Sub

    ''' <summary>
    ''' Lists the users held by the selected device family into DataGridView3 by starting the
    ''' matching worker; any other type value starts nothing. Only family 3's thread is marked as a
    ''' background thread, so the others keep the process alive until they end. CallUSER then
    ''' refreshes DataGridView1 from the database without waiting for the worker.
    ''' </summary>
    Private Sub btbefordownoad_Click(sender As System.Object, e As System.EventArgs) Handles btbefordownoad.Click
        Try
            Select Case CInt(G8Mtypeval)
                   '"ZKTIME,จีบิท G6,จีบิท G8,จีบิท G2,ZKTIME RBX"
                Case 1

                    Try
                        newThread = New Thread(AddressOf DoworkZK)
                        newThread.Start()
                    Catch Ex As Exception

                    End Try
                Case 2

                    Try
                        newThread = New Thread(AddressOf DoworkG6)
                        newThread.Start()
                    Catch Ex As Exception

                    End Try

                Case 3
                    Try
                        newThread = New Thread(AddressOf DoworkG8)
                        newThread.IsBackground = True
                        newThread.Start()
                    Catch Ex As Exception

                    End Try
                Case 4
                    Try
                        newThread = New Thread(AddressOf DoworkG2)
                        newThread.Start()
                    Catch Ex As Exception

                    End Try

            End Select

        Catch ex As Exception

        End Try
        Try
            CallUSER()
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Downloads from the selected family. Families 1 to 3 run on new threads. Family 4 runs
    ''' DoworkG21 directly on the form's thread, so the form barely responds until it returns. CInt
    ''' is not inside a Try here, so a non-numeric type value raises from the handler.
    ''' </summary>
    Private Sub btdownload_Click(sender As System.Object, e As System.EventArgs) Handles btdownload.Click

        Select Case CInt(G8Mtypeval)
            '"ZKTIME,จีบิท G6,จีบิท G8,จีบิท G2,ZKTIME RBX"
            Case 1
                Try
                    newThread = New Thread(AddressOf DoworkZK1)
                    newThread.Start()
                Catch Ex As Exception

                End Try

            Case 2
                Try
                    newThread = New Thread(AddressOf DoworkG61)
                    newThread.Start()
                Catch Ex As Exception

                End Try

            Case 3
                Try
                    newThread = New Thread(AddressOf DoworkG81)
                    newThread.Start()
                Catch Ex As Exception

                End Try
            Case 4
                Try
                    DoworkG21()
                Catch Ex As Exception

                End Try

        End Select
    End Sub
    ''' <summary>
    ''' Returns True as soon as a row of DataGridView3 has a ticked column 0, and False otherwise or
    ''' on any error. The comparison converts the cell value, so an empty cell counts as not ticked.
    ''' </summary>
    Private Function CheckBoxinGridview() As Boolean
        Try
            For i As Integer = 0 To DataGridView3.RowCount - 1 Step 1
                If DataGridView3.Rows(i).Cells(0).Value = True Then
                    CheckBoxinGridview = True
                    Return CheckBoxinGridview
                Else
                    CheckBoxinGridview = False
                End If
            Next
            CheckBoxinGridview = False
        Catch ex As Exception
            CheckBoxinGridview = False
        End Try
    End Function
    ''' <summary>
    ''' Each Dowork wrapper is a thread entry point that passes the stored strings to one device
    ''' method. The Try keeps a conversion or device error from escaping the thread.
    ''' </summary>
    Private Sub DoworkZK()
        Try
            cmdAllShowLogzk(G8IPval, G8Portval, G8MacNumval, 0)
        Catch ex As Exception

        End Try

    End Sub
    Private Sub DoworkZK1()
        Try
            EnrollZkData(G8IPval, G8Portval, G8MacNumval, 0)
        Catch ex As Exception

        End Try

    End Sub
    Private Sub DoworkG6()
        Try
            cmdAllShowLogG6(G8IPval, G8Portval, G8MacNumval, 0)
        Catch ex As Exception

        End Try

    End Sub
    Private Sub DoworkG61()
        Try
            EnrollG6Data(G8IPval, G8Portval, G8MacNumval, 0)
        Catch ex As Exception

        End Try

    End Sub

    Private Sub DoworkG8()
        Try
            cmdAllShowLog(G8IPval, G8Portval, G8MacNumval, 0)
        Catch ex As Exception

        End Try

    End Sub
    Private Sub DoworkG2()
        Try
            cmdAllShowLogG2(G8IPval, G8Portval, G8MacNumval, 0)
        Catch ex As Exception

        End Try

    End Sub
    Private Sub DoworkG81()
        Try
            cmdAllGLogData(G8IPval, G8Portval, G8MacNumval, 0, G8Mtypeval)
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Family 4 download on the caller's thread. The log pass (cmdAllGLogDataG2, through
    ''' SB100BPCA1) runs first when CheckBox1 is ticked. The template and name pass
    ''' (cmdAllGLogDataG2_1, through callGseries8) follows when CheckBox2 or CheckBox3 is ticked,
    ''' and it closes the first pass's session before opening its own.
    ''' </summary>
    Private Sub DoworkG21()
        Application.DoEvents()

        If CheckBox1.Checked = True Then

            Try
                cmdAllGLogDataG2(G8IPval, G8Portval, G8MacNumval, 0, G8Mtypeval)
            Catch ex As Exception

            End Try
        End If
        ' Or evaluates both check boxes. Either one ticked runs the second pass, which then checks
        ' each box itself.
        If CheckBox2.Checked = True Or CheckBox3.Checked = True Then

            Try
                cmdAllGLogDataG2_1(G8IPval, G8Portval, G8MacNumval, 0, G8Mtypeval)
            Catch ex As Exception

            End Try
        End If

    End Sub
    ''' <summary>
    ''' Calls the same download as DoworkG81.
    ''' </summary>
    Private Sub DoworkG81_FingerScan()
        Try
            cmdAllGLogData(G8IPval, G8Portval, G8MacNumval, 0, G8Mtypeval)
        Catch ex As Exception

        End Try

    End Sub
#Region "G6Zkteco"
#Region "ZK Teco t8"
    ''' <summary>
    ''' Family 1 user listing through zkemkeeper, run on a worker by DoworkZK. It connects unless a
    ''' previous run left bIsConnectedZk True, then turns on BASE64 mode and registers for events.
    ''' It walks GetAllUserInfo and adds a row to DataGridView3 for each change of enroll number.
    ''' The connection stays open afterwards, so the next listing reuses it, while EnrollZkData
    ''' always opens a fresh one.
    ''' </summary>
    Private Function cmdAllShowLogzk(ByVal sIpaddress As String, ByVal mPorts As Integer, ByVal mMachineNumber As Integer, ByVal sPw As Integer)
        Dim idwFingerIndex As Integer
        Dim sTmpData As String
        Dim iTmpLength As Integer
        Dim iPrivilege As Integer
        Dim sEnrollData As String
        Dim sName As String = ""
        Dim sPassword As String = ""
        Dim iEnrollNumber As Integer
        Dim bEnabled As Boolean = False
        Dim iFlag As Integer
        Dim sCardnumber As String = ""
        Dim DtTable As New DataTable
        DtTable.Columns.Add("Badgenumber", GetType(String))
        DtTable.Columns.Add("Machine", GetType(String))
        DtTable.Columns.Add("IP", GetType(String))
        DtTable.Columns.Add("Port", GetType(String))
        Dim NewRows As DataRow
        Dim sTime As String
        Dim iColor As Integer
        Dim mdwVerifyMod As String

        SetButtonEnable(False, btbefordownoad)
        SetButtonEnable(False, btdownload)
        SetProgressEnable(True, ProgressBar1)
        SetGroupboxEnable(False, GroupBox1)
        Try

            SetLisboxText("กำลังเชื่อมต่ออุปกรณ์...IP Address :" & sIpaddress & "Port:" & mPorts, ListBox1)
            ' bIsConnectedZk goes back to False after a failed Connect_Net or a finished download.
            ' Once True, the existing connection is reused without checking that it is still open.
            If bIsConnectedZk = True Then
                SetLisboxText("เชื่อมต่อแล้ว เริ่มดาวร์โหลดข้อมูล...", ListBox1)
            Else
                ' Connect_Net takes only the IP and port; the machine number is used from RegEvent
                ' onward.
                bIsConnectedZk = axCZKEM1.Connect_Net(sIpaddress, mPorts)
                Try
                    ' Errors from setting BASE64 are ignored, and the connection result is checked
                    ' afterwards either way.
                    axCZKEM1.BASE64 = 1
                Catch ex As Exception

                End Try
                If bIsConnectedZk = True Then
                    SetLisboxText("เชื่อมต่อแล้ว เริ่มอ่านข้อมูล...", ListBox1)
                    axCZKEM1.RegEvent(mMachineNumber, 65535)
                Else
                    SetLisboxText("การเชื่อมต่อไม่สำเร็จกรุณาตรวจสอบ การตั้งค่าอุปกรณ์", ListBox1)
                    GoTo lableex
                End If
            End If
            Dim sdwEnrollNumberck As Integer
            ' ReadAllUserID loads the user list, which GetAllUserInfo then returns one user per
            ' call until it returns False.
            axCZKEM1.ReadAllUserID(mMachineNumber)
            sdwEnrollNumberck = 99999999
            While axCZKEM1.GetAllUserInfo(mMachineNumber, iEnrollNumber, sName, sPassword, iPrivilege, bEnabled)
                SetLisboxText("รห้ส :" & iEnrollNumber, ListBox1)
                Try
                    ' Same adjacent-duplicate rule as cmdAllShowLog: a row is added only when the
                    ' number differs from the previous entry.
                    If sdwEnrollNumberck <> iEnrollNumber Then
                        NewRows = DtTable.NewRow
                        NewRows("Badgenumber") = iEnrollNumber
                        NewRows("Machine") = mMachineNumber
                        NewRows("IP") = sIpaddress
                        NewRows("Port") = mPorts
                        DtTable.Rows.Add(NewRows)
                        SetGridViewRealtime(DtTable, DataGridView3)
                        Try
                            GridCheckTrue(DataGridView3, 0)
                        Catch ex As Exception

                        End Try

                    End If
                    sdwEnrollNumberck = iEnrollNumber
                Catch ex As Exception

                End Try

            End While
            SetLisboxText("------------อ่านข้อมูลเสร็จสิ้นแล้ว-------------", ListBox1)

            SetButtonEnable(True, btbefordownoad)
            SetButtonEnable(True, btdownload)
            SetProgressEnable(False, ProgressBar1)
            SetGroupboxEnable(True, GroupBox1)
            newThread.Abort()
        Catch ex As Exception
            GoTo lableex
        End Try
        Exit Function
lableex:
        SetButtonEnable(True, btbefordownoad)
        SetButtonEnable(True, btdownload)
        SetProgressEnable(False, ProgressBar1)
        SetGroupboxEnable(True, GroupBox1)
        newThread.Abort()
    End Function

    ''' <summary>
    ''' Family 1 download through zkemkeeper, run on a worker by DoworkZK1. It always opens a new
    ''' connection and reports GetLastError's code on failure. It then runs the passes chosen by the
    ''' check boxes: attendance logs from GetGeneralLogData, fingerprint templates for fingers 0 to
    ''' 9 of every user through SSR_GetUserTmpStr, and names through SSR_GetAllUserInfo. Both the
    ''' normal end and lableeex disconnect, clear bIsConnectedZk and abort the thread.
    ''' </summary>
    Private Function EnrollZkData(ByVal sIpaddress As String, ByVal mPorts As Integer, ByVal mMachineNumber As Integer, ByVal sPw As Integer)
        Dim idwTMachineNumber As Integer
        Dim sdwEnrollNumber As Integer
        Dim idwEMachineNumber As Integer
        Dim idwVerifyMode As Integer
        Dim idwInOutMode As Integer
        Dim iYear As Integer
        Dim iMonth As Integer
        Dim iDay As Integer
        Dim iHour As Integer
        Dim iMinute As Integer
        Dim idwFingerIndex As Integer
        Dim iTmpLength As Integer
        Dim iPrivilege As Integer
        Dim sEnrollData As String
        Dim bEnabled As Boolean
        Dim ErrorCode As Integer

        SetButtonEnable(False, btbefordownoad)
        SetButtonEnable(False, btdownload)
        SetProgressEnable(True, ProgressBar1)
        SetGroupboxEnable(False, GroupBox1)

        SetLisboxText("กำลังเชื่อมต่ออุปกรณ์...IP Address :" & sIpaddress & "Port:" & mPorts, ListBox1)

        bIsConnectedZk = axCZKEM1.Connect_Net(sIpaddress, mPorts)

        Try
            axCZKEM1.BASE64 = 1
        Catch ex As Exception

        End Try

        If bIsConnectedZk = True Then
            SetLisboxText("เชื่อมต่อแล้ว เริ่มดาวร์โหลดข้อมูล...", ListBox1)
            axCZKEM1.RegEvent(mMachineNumber, 65535)
        Else
            ' GetLastError fills ErrorCode with the code for the failed connect, and that code is
            ' appended to the message.
            axCZKEM1.GetLastError(ErrorCode)
            SetLisboxText("การเชื่อมต่อไม่สำเร็จกรุณาตรวจสอบ การตั้งค่าอุปกรณ์" & ErrorCode.ToString, ListBox1)

            GoTo lableeex
        End If

        Try
            Try
                If CheckBox1.Checked = True Then
                    SetLisboxText("เริ่มอ่านข้อมูล...", ListBox1)
                    ' ReadGeneralLogData loads all records, and GetGeneralLogData then returns
                    ' them one per call until it returns False.
                    If axCZKEM1.ReadGeneralLogData(mMachineNumber) = True Then
                        While axCZKEM1.GetGeneralLogData(mMachineNumber, idwTMachineNumber, sdwEnrollNumber, idwEMachineNumber, idwVerifyMode, idwInOutMode, iYear, iMonth, iDay, iHour, iMinute)
                            SetLisboxText(idwVerifyMode.ToString & ": " & sdwEnrollNumber.ToString & ": " & idwInOutMode.ToString & "---" & iYear.ToString & "/" & iMonth.ToString & "/" & iDay.ToString & " " & iHour.ToString & ":" & iMinute.ToString, ListBox1)
                            Try
                                Dim state As Boolean

                                ' The clock's verify mode, in/out mode and machine number are
                                ' stored. The date is built from the clock's year, month, day, hour
                                ' and minute, whatever the computer's culture. A record that fails
                                ' to insert is dropped without a message and the loop goes on.
                                state = callzk.INserUserINFO(sdwEnrollNumber, idwVerifyMode, idwEMachineNumber, New DateTime(iYear, iMonth, iDay, iHour, iMinute, 0), idwInOutMode, "")
                                If state = True Then
                                End If
                            Catch ex As Exception
                            End Try
                            SetLisboxText("พนักงานรหัส :" & sdwEnrollNumber & "เรียบร้อยแล้ว", ListBox1)
                        End While

                    Else

                        ' A False read is explained from GetLastError. A nonzero code is shown,
                        ' and a zero code gets a separate no-response message.
                        axCZKEM1.GetLastError(ErrorCode)

                        If (ErrorCode <> 0) Then
                            SetLisboxText("อ่านข้อมูลจากเครื่องบันทึกไม่สำเร็จ รหัส Error: " & ErrorCode, ListBox1)
                        Else
                            SetLisboxText("ไม่มีการตอบรับจากเครื่องบันทึกเวลา หรือยังไม่ได้ติดตั้ง", ListBox1)
                        End If

                    End If

                End If
            Catch ex As Exception
            End Try

            Try
                If CheckBox2.Checked = True Then
                    Dim strdwName As String = ""
                    Dim sEmName As String = ""
                    Dim sdwCount As Integer
                    Dim sdwCount1 As Integer
                    sdwCount = 0
                    sdwCount1 = 0
                    SetLisboxText("-----------------------", ListBox1)
                    SetLisboxText("เริ่มอ่านข้อมูลลายนิ้วมือ...", ListBox1)
                    ' Users and templates are both loaded before the SSR_ calls that walk them.
                    axCZKEM1.ReadAllUserID(mMachineNumber)
                    axCZKEM1.ReadAllTemplate(mMachineNumber)
                    Try
                        While axCZKEM1.SSR_GetAllUserInfo(mMachineNumber, sdwEnrollNumber, strdwName, sEmName, iPrivilege, bEnabled)
                            Try
                                ' Tries every finger index 0 to 9 for each user; only indexes that
                                ' return a template are logged and stored. sdwCount counts
                                ' templates read and sdwCount1 counts those stored, but only
                                ' sdwCount is reported at the end.
                                For idwFingerIndex = 0 To 9
                                    If axCZKEM1.SSR_GetUserTmpStr(mMachineNumber, sdwEnrollNumber, idwFingerIndex, sEnrollData, iTmpLength) Then
                                        SetLisboxText("รหัส :" & sdwEnrollNumber & strdwName & "ลายนิ้วมือที่ :" & idwFingerIndex, ListBox1)
                                        Try
                                            Dim state As Boolean

                                            ' The template text is stored as its ASCII bytes,
                                            ' together with the user's privilege.
                                            state = callzk.INserUserINFOFB(sdwEnrollNumber, mMachineNumber, idwFingerIndex, iPrivilege, StrToByteArray(sEnrollData))
                                            If state = True Then
                                                sdwCount1 = sdwCount1 + 1
                                            End If
                                        Catch ex As Exception

                                        End Try
                                        sdwCount = sdwCount + 1
                                    End If
                                Next
                            Catch ex As Exception
                            End Try
                        End While
                        SetLisboxText("--Downloadเรียบร้อย--ลายนิ้วมือ :" & sdwCount, ListBox1)
                        ' Enables the device after the template pass; nothing in this method
                        ' disables it first.
                        axCZKEM1.EnableDevice(mMachineNumber, True)
                    Catch ex As Exception
                    End Try
                End If
            Catch ex As Exception
            End Try

            If CheckBox3.Checked = True Then
                Dim strdwName As String = ""
                Dim sEmName As String = ""

                SetLisboxText("-----------------------", ListBox1)
                SetLisboxText("เริ่มอ่านชื่อ...", ListBox1)
                axCZKEM1.ReadAllUserID(mMachineNumber)
                axCZKEM1.ReadAllTemplate(mMachineNumber)
                ' The name arrives in sEmName here, as the third argument, whereas the template
                ' pass above receives it in strdwName. Only non-empty names go to INserUserNameZk.
                While axCZKEM1.SSR_GetAllUserInfo(mMachineNumber, sdwEnrollNumber, sEmName, strdwName, iPrivilege, bEnabled)
                    Try
                        If sEmName = "" Then
                            SetLisboxText("รหัส" & sdwEnrollNumber & " ชื่อ ว่าง", ListBox1)
                        Else
                            SetLisboxText("รหัส" & sdwEnrollNumber & " ชื่อ" & sEmName, ListBox1)
                            Dim state As Boolean
                            state = callzk.INserUserNameZk(sdwEnrollNumber, sEmName)
                            If state = True Then
                            End If
                        End If

                    Catch ex As Exception
                    End Try

                End While
            End If

            SetButtonEnable(True, btbefordownoad)
            SetButtonEnable(True, btdownload)
            SetProgressEnable(False, ProgressBar1)
            SetGroupboxEnable(True, GroupBox1)
            ' Disconnects and clears bIsConnectedZk, so the next listing connects afresh.
            axCZKEM1.Disconnect()
            bIsConnectedZk = False
            newThread.Abort()
            SetLisboxText("--สิ้นสุดการอ่านชื่อ--", ListBox1)
        Catch ex As Exception
            GoTo lableeex
        End Try
        Exit Function
lableeex:
        SetButtonEnable(True, btbefordownoad)
        SetButtonEnable(True, btdownload)
        SetProgressEnable(False, ProgressBar1)
        SetGroupboxEnable(True, GroupBox1)
        axCZKEM1.Disconnect()
        bIsConnectedZk = False
        newThread.Abort()
    End Function
#End Region
#Region "G6 Function"
    ''' <summary>
    ''' Family 2 user listing through the FK_ functions, run on a worker by DoworkG6. After
    ''' connecting, the device is disabled and its user list loaded. The list is walked until
    ''' FK_GetAllUserID reports the end of the array or any other error. Unlike the other listings,
    ''' every entry adds a row, so repeated enroll numbers appear more than once. Both exits
    ''' re-enable the device, disconnect and abort the thread.
    ''' </summary>
    Private Function cmdAllShowLogG6(ByVal sIpaddress As String, ByVal mPorts As Integer, ByVal mMachineNumber As Integer, ByVal sPw As Integer)
        Dim sTmpData As String
        Dim iTmpLength As Integer
        Dim iPrivilege As Integer
        Dim sEnrollData As String
        Dim sName As String = ""
        Dim sPassword As String = ""
        Dim iEnrollNumber As Integer
        Dim bEnabled As Boolean = False
        Dim iFlag As Integer
        Dim sCardnumber As String = ""
        Dim DtTable As New DataTable
        DtTable.Columns.Add("Badgenumber", GetType(String))
        DtTable.Columns.Add("Machine", GetType(String))
        DtTable.Columns.Add("IP", GetType(String))
        DtTable.Columns.Add("Port", GetType(String))
        Dim NewRows As DataRow
        Dim istr As Integer
        Dim sEnrollnumber As Integer
        Dim mReserved As Integer
        Dim iWorkCode As Integer
        Dim nEnable As Integer

        SetButtonEnable(False, btbefordownoad)
        SetButtonEnable(False, btdownload)
        SetProgressEnable(True, ProgressBar1)
        SetGroupboxEnable(False, GroupBox1)

        Try
            SetLisboxText(txtStateConnectTH & sIpaddress, ListBox1)
            ' The numeric arguments are passed as they stand. The returned value is kept in
            ' nHandleindex and passed to every later FK_ call.
            nHandleindex = FK_ConnectNet(mMachineNumber, sIpaddress, mPorts, 500, 0, 0, 1261)
            ' Only a handle equal to 1 counts as connected; anything else is reported and goes to
            ' lableex.
            If nHandleindex <> 1 Then
                SetLisboxText(txtCheckConnect, ListBox1)
                GoTo lableex
            End If
            Try
                istr = FK_EnableDevice(nHandleindex, 1)
            Catch ex As Exception
            End Try
            Try
                ' Enabling and then disabling leaves the device disabled while the list is read;
                ' only the result of the disable call is checked.
                istr = FK_EnableDevice(nHandleindex, 0)
            Catch ex As Exception

            End Try
            If istr <> FK_ENUMERRORCODE.RUN_SUCCESS Then
                GoTo lableex
            End If
            istr = FK_ReadAllUserID(nHandleindex)
            If istr <> FK_ENUMERRORCODE.RUN_SUCCESS Then
                Try
                    istr = FK_EnableDevice(nHandleindex, 1)
                Catch ex As Exception

                End Try
                GoTo lableex
            End If
            Try
                While True
                    Try
                        istr = FK_GetAllUserID(nHandleindex, sEnrollnumber, mReserved, iWorkCode, nEnable)
                        If istr <> FK_ENUMERRORCODE.RUN_SUCCESS Then
                            ' Reaching the end of the user array is the normal way out and logs
                            ' the completion message. Any other error code ends the loop silently.
                            If istr = FK_ENUMERRORCODE.RUNERR_DATAARRAY_END Then
                                istr = FK_ENUMERRORCODE.RUN_SUCCESS
                                SetLisboxText(txtOperationTH, ListBox1)
                                Exit While
                            End If
                            Exit While
                        End If
                    Catch ex As Exception
                    End Try
                    Try
                        NewRows = DtTable.NewRow
                        NewRows("Badgenumber") = sEnrollnumber
                        NewRows("Machine") = mMachineNumber
                        NewRows("IP") = sIpaddress
                        NewRows("Port") = mPorts
                        DtTable.Rows.Add(NewRows)
                        SetGridViewRealtime(DtTable, DataGridView3)
                    Catch ex As Exception
                    End Try
                    Try
                        GridCheckTrue(DataGridView3, 0)
                    Catch ex As Exception
                    End Try
                    SetLisboxText("รห้ส :" & sEnrollnumber, ListBox1)

                End While
            Catch
            End Try
            Try
                istr = FK_EnableDevice(nHandleindex, 1)
            Catch ex As Exception
            End Try
            Try
                FK_DisConnect(nHandleindex)
            Catch ex As Exception
            End Try
            SetButtonEnable(True, btbefordownoad)
            SetButtonEnable(True, btdownload)
            SetProgressEnable(False, ProgressBar1)
            SetGroupboxEnable(True, GroupBox1)
            newThread.Abort()
        Catch ex As Exception
            GoTo lableex
        End Try
        Exit Function
lableex:
        ' lableex re-enables and disconnects even when the connect failed; errors from these calls
        ' are ignored.
        Try
            istr = FK_EnableDevice(nHandleindex, 1)
        Catch ex2 As Exception
        End Try
        Try
            FK_DisConnect(nHandleindex)
        Catch ex2 As Exception
        End Try
        SetButtonEnable(True, btbefordownoad)
        SetButtonEnable(True, btdownload)
        SetProgressEnable(False, ProgressBar1)
        SetGroupboxEnable(True, GroupBox1)
        newThread.Abort()

    End Function
    ''' <summary>
    ''' Family 2 download through the FK_ functions, run on a worker by DoworkG61. After connecting
    ''' it runs up to three passes chosen by the check boxes, each with the device disabled: logs
    ''' from FK_GetGeneralLogData with a ready-made DateTime, templates fetched as strings, and
    ''' names. The device is re-enabled on the way out. The normal end and lableex both re-enable,
    ''' disconnect and abort the thread.
    ''' </summary>
    Private Function EnrollG6Data(ByVal sIpaddress As String, ByVal mPorts As Integer, ByVal mMachineNumber As Integer, ByVal sPw As Integer)
        Dim iFlag As Integer
        Dim istr As Integer
        Dim sEnrollnumber As Integer
        Dim mReserved As Integer
        Dim iWorkCode As Integer
        Dim nEnable As Integer
        Dim iVerifyMode As Integer
        Dim iInOutMode As Integer
        Dim dtLogTime As DateTime
        Dim sEnrollName As String

        SetButtonEnable(False, btbefordownoad)
        SetButtonEnable(False, btdownload)
        SetProgressEnable(True, ProgressBar1)
        SetGroupboxEnable(False, GroupBox1)
        SetLisboxText(txtCheckConnect & mPorts, ListBox1)

        'Upload Data From Machine
        Try
            ' Same handle rule as the listing: only 1 counts as connected.
            nHandleindex = FK_ConnectNet(mMachineNumber, sIpaddress, mPorts, 500, 0, 0, 1261)
            If nHandleindex <> 1 Then
                SetLisboxText(txtCheckConnect, ListBox1)
                GoTo lableex
            End If
            SetLisboxText(txtOKConnectTH, ListBox1)
            ' Log pass. The device is disabled first, and the pass stops at lableex if that fails.
            If CheckBox1.Checked = True Then
                SetLisboxText(txtStartDownload, ListBox1)
                istr = FK_EnableDevice(nHandleindex, 1)
                istr = FK_EnableDevice(nHandleindex, 0)
                If istr <> FK_ENUMERRORCODE.RUN_SUCCESS Then
                    GoTo lableex
                End If

                Try
                    istr = FK_LoadGeneralLogData(nHandleindex, iFlag)
                Catch

                End Try
                ' A failed load is logged through ReturnResultPrint, and the device is re-enabled.
                If istr <> FK_ENUMERRORCODE.RUN_SUCCESS Then
                    SetLisboxText(ReturnResultPrint(istr), ListBox1)
                    FK_EnableDevice(nHandleindex, 1)
                Else
                    While True
                        ' Each call gives the next record. The end-of-array code ends the loop
                        ' normally, and any other code ends it as well.
                        istr = FK_GetGeneralLogData(nHandleindex, sEnrollnumber, iVerifyMode, iInOutMode, dtLogTime)
                        If istr <> FK_ENUMERRORCODE.RUN_SUCCESS Then
                            If istr = FK_ENUMERRORCODE.RUNERR_DATAARRAY_END Then
                                istr = FK_ENUMERRORCODE.RUN_SUCCESS
                                Exit While
                            End If
                            Exit While
                        End If
                        Try
                            SetLisboxText(txtCodeTH & sEnrollnumber & txtDateTime & dtLogTime, ListBox1)
                            Dim state As Boolean
                            ' The log time already arrives as a DateTime. The verify mode is fixed
                            ' at 1, while the in/out mode is kept.
                            state = callzk.INserUserINFO(sEnrollnumber, 1, mMachineNumber, dtLogTime, iInOutMode, "")
                            If state = True Then
                            End If

                        Catch ex As Exception
                        End Try
                    End While
                End If
            End If
            Try

                If CheckBox2.Checked = True Then
                    Dim sdwCount As Integer
                    Dim sdwCount1 As Integer
                    sdwCount = 0
                    sdwCount1 = 0
                    Dim sEnrollnumber_s As String
                    SetLisboxText(txtStartDownload, ListBox1)

                    Try
                        Try
                            istr = FK_EnableDevice(nHandleindex, 1)
                        Catch

                        End Try
                        istr = FK_EnableDevice(nHandleindex, 0)
                        ' If the device cannot be disabled the pass is skipped, and lableenable
                        ' re-enables it.
                        If istr <> FK_ENUMERRORCODE.RUN_SUCCESS Then GoTo lableenable
                        istr = FK_ReadAllUserID(nHandleindex)
                        If istr <> FK_ENUMERRORCODE.RUN_SUCCESS Then
                            FK_EnableDevice(nHandleindex, 1)
                        Else
                            Try
                                While True
                                    Try
                                        istr = FK_GetAllUserID(nHandleindex, sEnrollnumber, mReserved, iWorkCode, nEnable)
                                    Catch ex2 As Exception
                                    End Try
                                    If istr <> FK_ENUMERRORCODE.RUN_SUCCESS Then
                                        If istr = FK_ENUMERRORCODE.RUNERR_DATAARRAY_END Then
                                            istr = FK_ENUMERRORCODE.RUN_SUCCESS
                                        End If
                                        Exit While
                                    End If
                                    Try
                                        ' The buffer starts as 7354 spaces for
                                        ' FK_GetEnrollDataWithString to fill; the string as
                                        ' returned is then stored as ASCII bytes.
                                        sEnrollnumber_s = Space(DATASIZEG6)
                                        istr = FK_GetEnrollDataWithString(nHandleindex, sEnrollnumber, mReserved, iWorkCode, sEnrollnumber_s)
                                    Catch ex2 As Exception
                                    End Try
                                    ' A failed template fetch ends the whole pass, not just the
                                    ' current user.
                                    If istr <> FK_ENUMERRORCODE.RUN_SUCCESS Then
                                        If istr = FK_ENUMERRORCODE.RUNERR_DATAARRAY_END Then
                                            istr = FK_ENUMERRORCODE.RUN_SUCCESS
                                            Exit While
                                        End If
                                        Exit While
                                    End If
                                    Try
                                        SetLisboxText(txtCodeTH & sEnrollnumber & txtFingerIndexTH & mReserved, ListBox1)
                                        Dim state As Boolean
                                        ' mReserved goes into the finger-index position and
                                        ' iWorkCode into the length position of INserUserINFOFBG8,
                                        ' with G8Mtypeval passed as the type.
                                        state = callzk.INserUserINFOFBG8(sEnrollnumber, G8Mtypeval, mMachineNumber, mReserved, iWorkCode, StrToByteArray(sEnrollnumber_s))
                                        If state = True Then sdwCount1 = sdwCount1 + 1
                                    Catch ex2 As Exception
                                    End Try
                                End While
                            Catch ex2 As Exception
                            End Try
                            SetLisboxText(txtOperationTH, ListBox1)
                        End If
                    Catch ex As Exception
                    End Try
lableenable:
                    Try
                        istr = FK_EnableDevice(nHandleindex, 1)
                    Catch ex2 As Exception
                    End Try
                End If

                ' Name pass, using the same enable, disable, read and walk steps as the template
                ' pass.
                If CheckBox3.Checked = True Then
                    Try
                        istr = FK_EnableDevice(nHandleindex, 1)
                    Catch ex4 As Exception

                    End Try
                    Try
                        istr = FK_EnableDevice(nHandleindex, 0)
                    Catch ex4 As Exception
                    End Try
                    SetLisboxText(txtStartDownload, ListBox1)
                    Try
                        istr = FK_ReadAllUserID(nHandleindex)
                        If istr <> FK_ENUMERRORCODE.RUN_SUCCESS Then
                            SetLisboxText(ReturnResultPrint(istr), ListBox1)
                            FK_EnableDevice(nHandleindex, 1)

                        Else

                            While True
                                istr = FK_GetAllUserID(nHandleindex, sEnrollnumber, mReserved, iWorkCode, nEnable)
                                If istr <> FK_ENUMERRORCODE.RUN_SUCCESS Then
                                    If istr = FK_ENUMERRORCODE.RUNERR_DATAARRAY_END Then
                                        istr = FK_ENUMERRORCODE.RUN_SUCCESS
                                    End If
                                    Exit While
                                End If
                                Try
                                    ' A 256-space buffer receives the name. A failed lookup skips
                                    ' the user, and a name that is blank after Trim is only
                                    ' logged. The stored name is the untrimmed buffer.
                                    sEnrollName = Space(256)
                                    istr = FK_GetUserName(nHandleindex, sEnrollnumber, sEnrollName)
                                Catch ex2 As Exception
                                End Try
                                If istr <> FK_ENUMERRORCODE.RUN_SUCCESS Then
                                    Continue While
                                End If
                                Try
                                    If sEnrollName.Trim <> "" Then
                                        SetLisboxText(txtCodeTH & sEnrollnumber & txtNameTh & sEnrollName, ListBox1)
                                        callzk.INserUserINFOName(sEnrollnumber, sEnrollName)
                                    Else
                                        SetLisboxText(txtCodeTH & sEnrollnumber & txtNameTh, ListBox1)
                                    End If
                                Catch ex As Exception
                                End Try
                            End While
                            SetLisboxText(txtOperationTH, ListBox1)
                        End If
                    Catch ex As Exception
                    End Try
                End If
            Catch ex As Exception
            End Try
            ' Final re-enable and disconnect for a normal run.
            Try
                istr = FK_EnableDevice(nHandleindex, 1)
            Catch ex As Exception
            End Try
            Try
                FK_DisConnect(nHandleindex)
            Catch ex As Exception
            End Try
            SetButtonEnable(True, btbefordownoad)
            SetButtonEnable(True, btdownload)
            SetProgressEnable(False, ProgressBar1)
            SetGroupboxEnable(True, GroupBox1)
            newThread.Abort()
        Catch ex As Exception
            GoTo lableex
        End Try
        Exit Function
lableex:
        Try
            FK_EnableDevice(nHandleindex, 1)
        Catch ex1 As Exception
        End Try
        Try
            FK_DisConnect(nHandleindex)
        Catch ex1 As Exception
        End Try
        SetButtonEnable(True, btbefordownoad)
        SetButtonEnable(True, btdownload)
        SetProgressEnable(False, ProgressBar1)
        SetGroupboxEnable(True, GroupBox1)
        newThread.Abort()
    End Function
#End Region

#Region "Extra Function G6"
    ''' <summary>
    ''' Turns a template string into bytes with ASCII encoding, one byte per character: "AB" gives
    ''' 65, 66, and characters above 127 become 63. A Nothing input makes GetBytes throw. The Catch
    ''' swallows that, and the function returns Nothing, which the caller then passes to the
    ''' database call.
    ''' </summary>
    Private Function StrToByteArray(ByVal str As String) As Byte()
        Try
            Dim encoding As New System.Text.ASCIIEncoding()
            Return encoding.GetBytes(str)
        Catch

        End Try
    End Function
    ''' <summary>
    ''' Inverse of StrToByteArray; bytes above 127 decode as question marks.
    ''' </summary>
    Private Function ByteArrayToStr(ByVal dbytes As Byte()) As String
        Dim encoding As New System.Text.ASCIIEncoding()
        Return encoding.GetString(dbytes)
    End Function

#End Region
#End Region
#Region "ฟังก์ชั่นตรวจสอบการเลือกและสังคลิก"
    ''' <summary>
    ''' A click on any cell of a row flips the tick in that row's column 0. A header click has row
    ''' index -1, which makes Rows throw, and the Catch ignores it.
    ''' </summary>
    Private Sub DataGridView3_CellMouseClick(sender As Object, e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridView3.CellMouseClick
        Try
            If DataGridView3.Rows(e.RowIndex).Cells(0).Value = True Then
                DataGridView3.Rows(e.RowIndex).Cells(0).Value = False
            Else
                DataGridView3.Rows(e.RowIndex).Cells(0).Value = True
            End If
        Catch ex As Exception

        End Try
    End Sub
#End Region
    ''' <summary>
    ''' Delegate types matching the helper signatures, so each helper can pass itself to Me.Invoke
    ''' when it is called off the form's thread.
    ''' </summary>
    Public Delegate Sub SetListCallback(ByVal [text] As String, ByVal obj As ListBox)
    Public Delegate Sub SetTextCallback(ByVal [text] As String, ByVal obj As TextBox)
    Public Delegate Sub SetLabelCallback(ByVal [text] As String, ByVal obj As Label)
    Public Delegate Sub ButtonEnable(ByVal [text] As Boolean, ByVal obj As Button)
    Public Delegate Sub ProgressEnable(ByVal [text] As Boolean, ByVal obj As ProgressBar)
    Public Delegate Sub GroupboxEnable(ByVal [text] As Boolean, ByVal obj As GroupBox)
    Public Delegate Sub SetGridCallbackRealtime(ByVal [text1] As DataTable, ByVal obj1 As DataGridView)
    Public Delegate Sub GridCheck(ByVal obj As DataGridView, ByVal index As Integer)

End Class
