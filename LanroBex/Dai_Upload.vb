' Sends employees from the database to one time clock chosen by the caller. The caller sets the
' G8... properties before the form is shown, and Load copies them into the labels. Load also lists
' every clock of MACHINES in DataGridView2 and the employees of USERINFO in DataGridView1.
' Pressing btdownload connects over TCP/IP through SB100BPCU1, calls EnableDevice with 0, passes
' each chosen employee to SendEmployee, calls EnableDevice with 1 and disconnects, logging each
' step to ListBox1. The delegate helpers re-run grid and panel updates on the UI thread when they
' are called from another thread.
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Runtime.InteropServices.Marshal
Imports Microsoft.Office
Imports Excel = Microsoft.Office.Interop.Excel ' add .11 library, microsoft excell
Imports System.Data.SqlTypes
Imports CrystalDecisions.Shared
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.IO.Ports
Imports CrystalDecisions.ReportSource
Imports System.Math
Imports System.Security.Cryptography

Partial Public Class Dai_Upload
    Inherits System.Windows.Forms.Form

    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents btdownload As System.Windows.Forms.Button
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents btselects As System.Windows.Forms.ToolStripButton
    Friend WithEvents btcancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents txtname As System.Windows.Forms.Label
    Friend WithEvents txtip As System.Windows.Forms.Label
    Friend WithEvents txtport As System.Windows.Forms.Label
    Friend WithEvents txtnum As System.Windows.Forms.Label
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer3 As System.Windows.Forms.SplitContainer
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Every call to the clock goes through this control; one connection is opened and closed
    ''' inside btdownload_Click.
    ''' </summary>
    Friend WithEvents SB100BPCU1 As AxSBXPCLib.AxSBXPC
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Column11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pivileg As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MGen As System.Windows.Forms.DataGridViewTextBoxColumn

    ' The clock the dialog sends to, set by the caller through the G8... properties below.
    Dim G8Nameval As String
    Dim G8IPval As String
    Dim G8Portval As Integer
    Dim G8MacNumval As Integer
    Dim G8IDsubval As String
    Dim G8Mtypeval As Integer
    Dim G8Conval As Integer
    Dim G8Pwval As Integer
    Dim G8MGen As String

    ''' <summary>
    ''' Write-only; callvalIP reads this value during Load, so it must be set before the form is
    ''' shown for the label to show it.
    ''' </summary>
    Public WriteOnly Property G8Name As String
        Set(value As String)
            G8Nameval = value
        End Set

    End Property

    Public WriteOnly Property G8IP As String
        Set(value As String)
            G8IPval = value
        End Set
    End Property


    ''' <summary>
    ''' CInt throws on non-numeric text such as "80a", so a bad port fails here, in the caller,
    ''' rather than at connect time; the same holds for the other Integer-backed setters.
    ''' </summary>
    Public WriteOnly Property G8Port As String
        Set(value As String)
            G8Portval = CInt(value)
        End Set
    End Property


    Public WriteOnly Property G8MacNum As String
        Set(value As String)
            G8MacNumval = CInt(value)
        End Set
    End Property

    Public WriteOnly Property G8IDSub As String
        Set(value As String)
            G8IDsubval = value
        End Set
    End Property


    Public WriteOnly Property G8MType As String
        Set(value As String)
            G8Mtypeval = CInt(value)
        End Set
    End Property


    Public WriteOnly Property G8Con As String
        Set(value As String)
            G8Conval = CInt(value)
        End Set
    End Property

    Public WriteOnly Property G8Pw As String
        Set(value As String)
            G8Pwval = CInt(value)
        End Set
    End Property


    Public WriteOnly Property G8Genaretion As String
        Set(value As String)
            G8MGen = value
        End Set
    End Property

    ' event form closing

    Private Sub Dai_Upload_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing


    End Sub
    ''' <summary>
    ''' Runs once when the form is shown, after the caller has set the G8... properties.
    ''' </summary>
    Private Sub Dai_Upload_Load(sender As Object, e As EventArgs) Handles Me.Load
        SB100BPCU1.DotNET()

        ' set language displays

        Try
            ' Each block below has its own Try, so a missing text or a failing step does not stop
            ' the later ones. Text errors are dropped silently, while database errors show a
            ' message.
            Me.Text = m42
            RadioButton1.Text = m55
            CheckBox2.Text = m203
            btselects.Text = m118
            btcancel.Text = m119
            btdownload.Text = m42
            Me.Text = m42
            TabControl1.TabPages(0).Text = m81
            TabControl2.TabPages(0).Text = m82
            DataGridView2.Columns(0).HeaderText = m249
            CheckBox3.Text = m302
            RadioButton1.Text = m303
            RadioButton2.Text = m304
            RadioButton3.Text = m305
            CheckBox2.Text = m203
            GroupBox1.Text = m19
        Catch ex As Exception

        End Try
        Try
            MachineAll()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Try
            ' A failed log write is ignored so the dialog still opens.
            Call clsConn.InsertSystemLog(My.Settings.USerNameLogin, Text, USerBagLogin)

        Catch ex As Exception

        End Try
        Try
            Call callvalIP()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Try

            ' The headers are set after MachineAll and before CallEmployee fills the rows;
            ' DataGridView1 cells 1 to 3 hold badge number, name and department.
            DataGridView1.Columns(1).HeaderText = m224

            DataGridView1.Columns(2).HeaderText = m203

            DataGridView1.Columns(3).HeaderText = m212

            DataGridView1.Columns(1).Width = 80

            DataGridView1.Columns(2).Width = 100

        Catch ex As Exception
        End Try
        Try

            CallEmployee()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub


    ' set value to datagrid
    Private Sub _ViewRealtime(ByVal b As Boolean, ByVal text1 As String, ByVal text2 As String,
                                   ByVal text3 As String, ByVal text4 As String,
                                   ByVal text5 As String, ByVal text6 As String, ByVal text7 As String, ByVal obj1 As DataGridView)
        ' CallEmployee calls this on the UI thread, so the direct branch is taken there. From
        ' another thread it re-enters itself through Invoke with the same arguments.
        If obj1.InvokeRequired Then

            Dim b1 As New _SetGridCallback(AddressOf _ViewRealtime)
            Me.Invoke(b1, New Object() {b, text1, text2, text3, text4, text5, text6, text7, obj1})
        Else
            Try

                ' The first cell is always True, so every loaded employee starts ticked; b is not
                ' read. A failed Add is dropped, leaving that employee out of the grid.
                obj1.Rows.Add(True, text1, text2, text3, text4, text5, text6, text7)
            Catch ex As Exception

            End Try
        End If
    End Sub


    'Panel waiting for processing
    Private Sub SetPanelvisible(ByVal text As Boolean, ByVal obj As Panel)
        Try
            ' Same Invoke pattern as _ViewRealtime: off the UI thread the call is re-posted to the
            ' form's thread, otherwise the property is set directly. Errors are swallowed.
            If obj.InvokeRequired Then

                Dim d As New Panelvisible(AddressOf SetPanelvisible)
                Me.Invoke(d, New Object() {text, obj})
            Else
                obj.Visible = text


            End If


        Catch ex As Exception

        End Try

    End Sub

    Private Sub SetTreeviewEnable(ByVal text As Boolean, ByVal obj As TreeView)
        Try
            If obj.InvokeRequired Then

                Dim d As New TreeviewEnable(AddressOf SetTreeviewEnable)
                Me.Invoke(d, New Object() {text, obj})
            Else
                obj.Enabled = text


            End If

        Catch ex As Exception

        End Try

    End Sub


    Private Sub SetDatagridviewEnable(ByVal text As Boolean, ByVal obj As DataGridView)
        Try
            If obj.InvokeRequired Then

                Dim d As New _GridViewEnable(AddressOf SetDatagridviewEnable)
                Me.Invoke(d, New Object() {text, obj})
            Else
                obj.Enabled = text


            End If
        Catch ex As Exception

        End Try

    End Sub

    ' the time clocks of the database, for the list in DataGridView2
    Private Sub MachineAll()
        Dim Conn As New OleDbConnection(clsConn.strCon)
        Dim ds As New DataSet
        ' The SELECT column order fixes the cell order in DataGridView2: alias, IP, port, number,
        ' IDSub, type, group name. The LEFT JOIN keeps clocks that have no group, whose group cell
        ' is then empty.
        Dim cmdRe As New OleDbDataAdapter("SELECT MACHINES.MachineAlias, MACHINES.IP, MACHINES.Port, MACHINES.MachineNumber, MACHINES.IDSub, MACHINES.MachineType, MACHINEGROUP.GROUPNAME " & _
            "FROM MACHINES LEFT JOIN MACHINEGROUP ON MACHINES.GROUPID = MACHINEGROUP.GROUPID", Conn)
        cmdRe.Fill(ds, "MACHINES")
        ' Clearing first means a reload replaces the rows instead of appending duplicates.
        DataGridView2.Rows.Clear()
        For Each dr As DataRow In ds.Tables(0).Rows
            DataGridView2.Rows.Add(dr.ItemArray)
        Next
    End Sub

    ' the clock the dialog sends to
    Private Sub callvalIP()
        ' The Integer fields reach Label.Text through implicit conversion; an unset port shows
        ' "0".
        txtname.Text = G8Nameval
        txtip.Text = G8IPval
        txtport.Text = G8Portval
        txtnum.Text = G8MacNumval
    End Sub

    ' The employees of the database, ticked, with their department, their number of fingerprint
    ' templates and their privilege; only those whose number or name holds the text of
    ' ToolStripTextBox1 (all of them while it is empty).
    Private Sub CallEmployee()
        Dim Conn As New OleDbConnection(clsConn.strCon)
        Dim ds As New DataSet
        ' FINGERS counts that employee's TEMPLATE rows, so two stored fingers show 2 and none
        ' shows 0. The LEFT JOIN keeps employees without a department.
        Dim strSql As String = "SELECT USERINFO.Badgenumber, USERINFO.Name, DEPARTMENTS.DEPTNAME, " & _
            "(SELECT COUNT(*) FROM TEMPLATE WHERE TEMPLATE.Badgenumber = USERINFO.Badgenumber) AS FINGERS, " & _
            "USERINFO.USERID, USERINFO.DEFAULTDEPTID, USERINFO.privilege " & _
            "FROM USERINFO LEFT JOIN DEPARTMENTS ON USERINFO.DEFAULTDEPTID = DEPARTMENTS.DEPTID " & _
            "WHERE USERINFO.Badgenumber LIKE ? OR USERINFO.Name LIKE ? ORDER BY USERINFO.USERID"
        Dim cmdRe As New OleDbDataAdapter(strSql, Conn)
        ' OleDb binds the ? markers by position, so these two values must stay in this order;
        ' their names are not used. Search text "12" becomes "%12%", matching badge numbers such
        ' as "0123" or "120", and empty text becomes "%%", matching every non-null value.
        cmdRe.SelectCommand.Parameters.AddWithValue("@Badgenumber", "%" & ToolStripTextBox1.Text & "%")
        cmdRe.SelectCommand.Parameters.AddWithValue("@Name", "%" & ToolStripTextBox1.Text & "%")
        cmdRe.Fill(ds, "USERINFO")
        ' Cleared before the refill, so each search replaces the previous list.
        DataGridView1.Rows.Clear()
        For Each dr As DataRow In ds.Tables(0).Rows
            ' dr(0) to dr(6) land in cells 1 to 7: badge, name, department, finger count, USERID,
            ' department id and privilege. SendEmployee reads cells 1, 2 and 7.
            _ViewRealtime(True, dr(0).ToString, dr(1).ToString, dr(2).ToString, dr(3).ToString, dr(4).ToString, dr(5).ToString, dr(6).ToString, DataGridView1)
        Next
    End Sub

    Private Sub btselects_Click(sender As System.Object, e As System.EventArgs) Handles btselects.Click
        Try
            ' Only the tick cells change; btdownload_Click reads them when sending.
            For i As Integer = 0 To DataGridView1.Rows.Count - 1 Step 1
                DataGridView1.Rows(i).Cells(0).Value = True
            Next
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btcancel_Click(sender As System.Object, e As System.EventArgs) Handles btcancel.Click
        Try
            For i As Integer = 0 To DataGridView1.Rows.Count - 1 Step 1
                DataGridView1.Rows(i).Cells(0).Value = False
            Next
        Catch ex As Exception
        End Try
    End Sub

    ' find the employees
    Private Sub ToolStripButton1_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton1.Click
        Try
            CallEmployee()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ' all the employees again
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        ' Empty search text gives the pattern "%%" in CallEmployee, reloading every employee.
        ToolStripTextBox1.Text = ""
        Try
            CallEmployee()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    ' Sends the ticked employees (every one with "All") to the clock: their names, fingerprint
    ' templates and privilege as the check boxes ask, reporting each in ListBox1.
    Private Sub btdownload_Click(sender As System.Object, e As System.EventArgs) Handles btdownload.Click
        ' The panel is shown and the grid disabled so ticks cannot change during the send.
        ' DoEvents lets them repaint, because the rest of this handler blocks the UI thread.
        SetPanelvisible(True, Panel2)
        SetDatagridviewEnable(False, DataGridView1)
        Application.DoEvents()
        ListBox1.Items.Add(txtStateConnectTH & G8IPval)
        ' When the connection fails, nothing is sent; the handler only logs the failure and
        ' restores the panel and grid below.
        If SB100BPCU1.ConnectTcpip(G8MacNumval, G8IPval, G8Portval, G8Pwval) = False Then
            ListBox1.Items.Add(txtCheckConnect)
        Else
            ListBox1.Items.Add(txtOKConnectTH)
            ' EnableDevice is called with 0 before the loop and with 1 after it, so every
            ' SendEmployee call runs between the two.
            SB100BPCU1.EnableDevice(G8MacNumval, 0)
            For Each row As DataGridViewRow In DataGridView1.Rows
                ' With RadioButton3 checked, every row is sent whatever its tick.
                If RadioButton3.Checked OrElse row.Cells(0).Value = True Then
                    Try
                        ' An error for one employee is swallowed, so the remaining rows are still
                        ' sent and the closing calls below still run.
                        SendEmployee(row)
                    Catch ex As Exception
                    End Try
                End If
            Next
            SB100BPCU1.EnableDevice(G8MacNumval, 1)
            SB100BPCU1.Disconnect()
            ListBox1.Items.Add("--ส่งข้อมูลเรียบร้อย---")
        End If
        ' Selecting the last entry scrolls ListBox1 to the newest message. The list holds at least
        ' two entries here, so the index is valid.
        ListBox1.SelectedIndex = ListBox1.Items.Count - 1
        SetDatagridviewEnable(True, DataGridView1)
        SetPanelvisible(False, Panel2)
    End Sub

    ' One employee of DataGridView1 to the clock. Templates go as one number per byte.
    Private Sub SendEmployee(ByVal row As DataGridViewRow)
        ' CInt throws on a non-numeric badge such as "A12" before anything is logged.
        ' btdownload_Click swallows that error, so the employee is skipped without a message.
        Dim sEnrollNumber As Integer = CInt(row.Cells(1).Value)
        Dim iPrivilege As Integer = 0
        ' The privilege stays 0 unless CheckBox1 is ticked. Val turns "3" into 3 and empty or
        ' non-numeric text into 0.
        If CheckBox1.Checked = True Then iPrivilege = Val(row.Cells(7).Value)
        ListBox1.Items.Add(txtCodeTH & sEnrollNumber & txtNameTh & row.Cells(2).Value)
        If CheckBox3.Checked = True Then
            Dim Conn As New OleDbConnection(clsConn.strCon)
            Dim ds As New DataSet
            ' One row comes back per stored finger, each sent in its own SetEnrollData call.
            Dim cmdRe As New OleDbDataAdapter("SELECT FINGERID, TEMPLATE FROM TEMPLATE WHERE Badgenumber = ?", Conn)
            cmdRe.SelectCommand.Parameters.AddWithValue("@Badgenumber", row.Cells(1).Value)
            cmdRe.Fill(ds, "TEMPLATE")
            For Each dr As DataRow In ds.Tables(0).Rows
                Dim bytes As Byte() = dr("TEMPLATE")
                ' Each byte is widened to an Integer, so {7, 200} becomes {7, 200} and every value
                ' stays in 0 to 255. An empty template gives a zero-length array.
                Dim numbers(bytes.Length - 1) As Integer
                For i As Integer = 0 To bytes.Length - 1
                    numbers(i) = bytes(i)
                Next
                Dim glngEnrollData As Object = numbers
                ' Only a finger that the clock accepts is logged; a False result leaves no entry
                ' in ListBox1.
                If SB100BPCU1.SetEnrollData(G8MacNumval, sEnrollNumber, G8MacNumval, dr("FINGERID"), iPrivilege, glngEnrollData, 0) = True Then
                    ListBox1.Items.Add(txtCodeTH & sEnrollNumber & txtFingerIndexTH & dr("FINGERID"))
                End If
            Next
        End If
        If CheckBox2.Checked = True Then
            ' The name is sent after the templates. The cell always holds a string, because
            ' CallEmployee filled it with ToString.
            Dim objName As Object = row.Cells(2).Value.ToString
            SB100BPCU1.SetUserName(0, G8MacNumval, sEnrollNumber, G8MacNumval, objName)
        End If
    End Sub

    ''' <summary>
    ''' Each delegate's signature matches the method it wraps, because Invoke passes the object
    ''' array to that method in the same order.
    ''' </summary>
    Delegate Sub _SetGridCallback(ByVal b As Boolean, ByVal text1 As String, ByVal text2 As String,
                                  ByVal text3 As String, ByVal text4 As String,
                                  ByVal text5 As String, ByVal text6 As String, ByVal text7 As String, ByVal obj1 As DataGridView)
    Delegate Sub Panelvisible(ByVal text As Boolean, ByVal obj As Panel)
    Delegate Sub TreeviewEnable(ByVal text As Boolean, ByVal obj As TreeView)
    Delegate Sub _GridViewEnable(ByVal text As Boolean, ByVal obj As DataGridView)

End Class
