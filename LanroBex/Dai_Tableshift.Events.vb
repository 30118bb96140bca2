' Edits one weekly shift plan, the one whose id is in My.Settings.NUMRUNID, as seven day tabs.
' Each tab has a grid of periods (T1 to T7) and a set of before- and after-overtime controls whose
' names end in the day digit, 1 (Monday) to 7 (Sunday). On load the form captions its controls,
' lists the shift types from SCHCLASS in CheckedListBox2, fills the overtime controls and grids
' from the plan's NUM_RUN_DEIL rows, and writes a system log entry. The day buttons add the
' checked shift types' periods to a grid or remove the selected one, and the copy buttons repeat
' Monday over later days. Saving replaces the plan's rows with one row per grid period and closes
' the form; lookups by day number all go through DayCtl, so the name suffix is what ties a button
' or saved row to its day.
Partial Public Class Dai_Tableshift
    Inherits System.Windows.Forms.Form

    Private Sub Dai_Tableshift_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' All captions share this one Try, so an exception on any control skips every caption
        ' after it, while the loading blocks below still run.
        Try
            Me.Text = m117
            Tab3.TabPages(0).Text = m103
            Tab3.TabPages(1).Text = m104
            Tab3.TabPages(2).Text = m105
            Tab3.TabPages(3).Text = m106
            Tab3.TabPages(4).Text = m107
            Tab3.TabPages(5).Text = m108
            Tab3.TabPages(6).Text = m109

            beforOTcheck1.Text = m110
            beforOTcheck2.Text = m110
            beforOTcheck3.Text = m110
            beforOTcheck4.Text = m110
            beforOTcheck5.Text = m110
            beforOTcheck6.Text = m110
            beforOTcheck7.Text = m110
            afterOTcheck1.Text = m116
            afterOTcheck2.Text = m116
            afterOTcheck3.Text = m116
            afterOTcheck4.Text = m116
            afterOTcheck5.Text = m116
            afterOTcheck6.Text = m116
            afterOTcheck7.Text = m116

            GroupBox1.Text = m2
            GroupBox3.Text = m2
            GroupBox11.Text = m2
            GroupBox13.Text = m2
            GroupBox15.Text = m2
            GroupBox17.Text = m2
            GroupBox23.Text = m2


            befortxtstart1.Text = m111
            befortxtstop1.Text = m112
            beforMust1.Text = m113
            beforNoMust1.Text = m114
            befortxtstart2.Text = m111
            befortxtstop2.Text = m112
            beforMust2.Text = m113
            beforNoMust2.Text = m114
            befortxtstart3.Text = m111
            befortxtstop3.Text = m112
            beforMust3.Text = m113
            beforNoMust3.Text = m114
            befortxtstart4.Text = m111
            befortxtstop4.Text = m112
            beforMust4.Text = m113
            beforNoMust4.Text = m114
            befortxtstart5.Text = m111
            befortxtstop5.Text = m112
            beforMust5.Text = m113
            beforNoMust5.Text = m114
            befortxtstart6.Text = m111
            befortxtstop6.Text = m112
            beforMust6.Text = m113
            beforNoMust6.Text = m114
            befortxtstart7.Text = m111
            befortxtstop7.Text = m112
            beforMust7.Text = m113
            beforNoMust7.Text = m114


            aftertxtstart1.Text = m111
            aftertxtstop1.Text = m112
            afterMust1.Text = m113
            afterNoMust1.Text = m114
            aftertxtstart2.Text = m111
            aftertxtstop2.Text = m112
            afterMust2.Text = m113
            afterNoMust2.Text = m114
            aftertxtstart3.Text = m111
            aftertxtstop3.Text = m112
            afterMust3.Text = m113
            afterNoMust3.Text = m114
            aftertxtstart4.Text = m111
            aftertxtstop4.Text = m112
            afterMust4.Text = m113
            afterNoMust4.Text = m114
            aftertxtstart5.Text = m111
            aftertxtstop5.Text = m112
            afterMust5.Text = m113
            afterNoMust5.Text = m114
            aftertxtstart6.Text = m111
            aftertxtstop6.Text = m112
            afterMust6.Text = m113
            afterNoMust6.Text = m114
            aftertxtstart7.Text = m111
            aftertxtstop7.Text = m112
            afterMust7.Text = m113
            afterNoMust7.Text = m114


            T1.Columns(0).HeaderText = m111
            T1.Columns(1).HeaderText = m112
            T1.Columns(2).HeaderText = m115
            T2.Columns(0).HeaderText = m111
            T2.Columns(1).HeaderText = m112
            T2.Columns(2).HeaderText = m115
            T3.Columns(0).HeaderText = m111
            T3.Columns(1).HeaderText = m112
            T3.Columns(2).HeaderText = m115
            T4.Columns(0).HeaderText = m111
            T4.Columns(1).HeaderText = m112
            T4.Columns(2).HeaderText = m115
            T5.Columns(0).HeaderText = m111
            T5.Columns(1).HeaderText = m112
            T5.Columns(2).HeaderText = m115
            T6.Columns(0).HeaderText = m111
            T6.Columns(1).HeaderText = m112
            T6.Columns(2).HeaderText = m115
            T7.Columns(0).HeaderText = m111
            T7.Columns(1).HeaderText = m112
            T7.Columns(2).HeaderText = m115

            ToolStripButton1.Text = m217
            ToolStripButton3.Text = m218

            bTok1.Text = m214
            bTcancel1.Text = m218
            bTok2.Text = m214
            bTcancel2.Text = m218
            bTok3.Text = m214
            bTcancel3.Text = m218
            bTok4.Text = m214
            bTcancel4.Text = m218
            bTok5.Text = m214
            bTcancel5.Text = m218
            bTok6.Text = m214
            bTcancel6.Text = m218
            bTok7.Text = m214
            bTcancel7.Text = m218

            GroupBox2.Text = m110
            GroupBox4.Text = m116
            GroupBox12.Text = m110
            GroupBox5.Text = m116
            GroupBox14.Text = m110
            GroupBox6.Text = m116
            GroupBox16.Text = m110
            GroupBox7.Text = m116
            GroupBox18.Text = m110
            GroupBox8.Text = m116
            GroupBox20.Text = m110
            GroupBox9.Text = m116
            GroupBox22.Text = m110
            GroupBox10.Text = m116

            btcoppymontofri.Text = m231
            btcopymontosun.Text = m232
        Catch ex As Exception

        End Try
        ' Each loading step has its own Try, so a failure in one does not stop the grids or the
        ' log entry that follow.
        Try
            ' Lets pending window messages, such as repainting the captions just set, be handled
            ' before the database work starts.
            Application.DoEvents()
            ListCheckbox()
            Try
                showValue()
            Catch ex As Exception

            End Try

            ' With CheckOnClick a single click toggles an item's check instead of first only
            ' selecting it.
            CheckedListBox1.CheckOnClick = True
            CheckedListBox2.CheckOnClick = True
            SearchValCycle()

            ' Binding in SearchValCycle replaces the list's items, so the check-all runs after it;
            ' by default the add buttons then add every shift type.
            For I As Integer = 0 To CheckedListBox2.Items.Count - 1
                CheckedListBox2.SetItemChecked(I, True) 'ให้กด check ทุก ตัว
            Next
        Catch ex As Exception

        End Try

        Try
            ' The plan id stays a string here; PlanRows converts it with CInt, and a non-numeric
            ' id throws and is swallowed by this Try.
            GanttChartvalue(My.Settings.NUMRUNID)
        Catch ex As Exception

        End Try
        Try
            ' Logged after loading, with the caption set above as the form's name; its own Try
            ' keeps a logging failure from reaching the user.
            clsConn.InsertSystemLog(My.Settings.USerNameLogin, Me.Text, USerBagLogin)
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' This attempts to mark every entry of CheckedListBox2 through SetItemChecked.
    ''' Any exception ends the loop and is discarded here.
    ''' </summary>
    Private Sub ListCheckbox()
        Try

            ' The loop bound comes from Items.Count and each index is checked through
            ' SetItemChecked, so every entry is reached.
            For I As Integer = 0 To CheckedListBox2.Items.Count - 1
                CheckedListBox2.SetItemChecked(I, True) 'ให้กด check ทุก ตัว
            Next
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' One control of one day's set: the name without its digit, and the day 1 (Monday) to 7
    ''' (Sunday), the digit every set of controls on this form ends in.
    ''' </summary>
    Private Function DayCtl(ByVal sName As String, ByVal iDay As Integer) As Object
        ' Find searches every nested container, so controls inside tab pages and group boxes are
        ' found. Index 0 takes the first match and throws IndexOutOfRangeException when none
        ' exists, for example DayCtl("T", 8). The result is Object, so callers' .Checked, .Value
        ' and .Rows are resolved late, at run time.
        Return Me.Controls.Find(sName & iDay, True)(0)
    End Function

    ''' <summary>
    ''' The saved week of plan vNumID: its NUM_RUN_DEIL rows, one per period, each with its day
    ''' (SDAYS 1 to 6 for Monday to Saturday, 0 for Sunday) and that day's overtime settings.
    ''' </summary>
    Private Function PlanRows(ByVal vNumID As String) As DataRowCollection
        Dim sqlTablevalue As String
        sqlTablevalue = "SELECT STARTTIME, ENDTIME, SDAYS, CSTBOvertime, STBOvertime, STOBOvertime, BEase,"
        sqlTablevalue &= " CSTAOvertime, STAOvertime, STOAOvertime, AEase FROM NUM_RUN_DEIL WHERE NUM_RUNID = ?"
        ' OleDb binds each ? placeholder by position and ignores the parameter name, so parameters
        ' must be added in placeholder order.
        Dim Oada As New OleDb.OleDbDataAdapter(sqlTablevalue, clsConn.DBConn)
        Oada.SelectCommand.Parameters.AddWithValue("@NUM_RUNID", CInt(vNumID))
        Dim MyDataset As New DataSet
        Call clsConn.ConnectDBsql(clsConn.DBConn)
        ' Fill leaves an already open connection open, so the check below closes it either way.
        Oada.Fill(MyDataset, "Tdp")
        If clsConn.DBConn.State = ConnectionState.Open Then
            clsConn.DBConn.Close()
        End If
        ' A plan with no saved rows gives an empty collection, and the callers' loops then do
        ' nothing.
        Return MyDataset.Tables(0).Rows
    End Function

    ''' <summary>
    ''' Shows the saved overtime settings of the plan named by My.Settings.NUMRUNID in each day's
    ''' overtime controls.
    ''' </summary>
    Private Sub showValue()
        Try
            For Each dr As DataRow In PlanRows(My.Settings.NUMRUNID)
                Dim iDay As Integer = CInt(dr("SDAYS"))
                ' Maps Sunday's stored 0 onto the control suffix 7; SDAYS 3, for example, fills
                ' the Wednesday controls ending in 3.
                If iDay = 0 Then iDay = 7
                ' Rows saved by this form repeat their day's settings in every period row, so
                ' later rows of the same day set the same values again.
                DayCtl("beforOTcheck", iDay).Checked = (CInt(dr("CSTBOvertime")) = 1)
                ' CDate throws on a DBNull value, which ends the loop and leaves the days of any
                ' later rows unfilled.
                DayCtl("beforTimeStart", iDay).Value = CDate(dr("STBOvertime"))
                DayCtl("beforTimeStop", iDay).Value = CDate(dr("STOBOvertime"))
                ' BEase 0 checks NoMust and any other value, such as 1, checks Must, so exactly
                ' one of the pair ends up checked.
                DayCtl("beforMust", iDay).Checked = (CInt(dr("BEase")) <> 0)
                DayCtl("beforNoMust", iDay).Checked = (CInt(dr("BEase")) = 0)
                DayCtl("afterOTcheck", iDay).Checked = (CInt(dr("CSTAOvertime")) = 1)
                DayCtl("afterTimeStart", iDay).Value = CDate(dr("STAOvertime"))
                DayCtl("afterTimeStop", iDay).Value = CDate(dr("STOAOvertime"))
                DayCtl("afterMust", iDay).Checked = (CInt(dr("AEase")) <> 0)
                DayCtl("afterNoMust", iDay).Checked = (CInt(dr("AEase")) = 0)
            Next
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Lists the shift types (SCHCLASS: a name and a start and end time) in CheckedListBox2; the
    ''' checked ones are the periods the add buttons put into a day.
    ''' </summary>
    Private Sub SearchValCycle()
        Try
            Call clsConn.ConnectDBsql(clsConn.DBConn)
            Dim Oada As New OleDb.OleDbDataAdapter("SELECT SCHCLASSID, SCHNAME, STARTTIME, ENDTIME FROM SCHCLASS", clsConn.DBConn)
            Dim MyDataset As New DataSet
            Oada.Fill(MyDataset, "Tsc")
            If clsConn.DBConn.State = ConnectionState.Open Then
                clsConn.DBConn.Close()
            End If
            ' CheckedItems then yields DataRowView objects, which bTok_Click reads by column name;
            ' SCHNAME is what the user sees.
            CheckedListBox2.DataSource = MyDataset.Tables(0)
            CheckedListBox2.DisplayMember = "SCHNAME"
            CheckedListBox2.ValueMember = "SCHCLASSID"
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Draws the week of plan vNumID: each saved period goes to its day's grid, T1 (Monday) to
    ''' T7 (Sunday).
    ''' </summary>
    Private Sub GanttChartvalue(ByVal vNumID As String)
        Try
            For Each dr As DataRow In PlanRows(vNumID)
                Dim iDay As Integer = CInt(dr("SDAYS"))
                If iDay = 0 Then iDay = 7
                ' Only start and end are added, so the third column (the shift type id) stays
                ' empty for loaded periods, unlike periods added by bTok_Click.
                DayCtl("T", iDay).Rows.Add(Format(dr("STARTTIME"), "HH:mm"), Format(dr("ENDTIME"), "HH:mm"))
            Next
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' "เพิ่มเวลา": adds the checked shift types' periods to the grid of the button's day.
    ''' </summary>
    Private Sub bTok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bTok1.Click, bTok2.Click, bTok3.Click, bTok4.Click, bTok5.Click, bTok6.Click, bTok7.Click
        ' Right takes the button name's last character: bTok3 gives "3", so the periods go to grid
        ' T3 (Wednesday). This relies on single-digit suffixes.
        Dim tDay As DataGridView = DayCtl("T", CInt(Microsoft.VisualBasic.Right(sender.Name, 1)))
        For Each drv As DataRowView In CheckedListBox2.CheckedItems
            ' Each checked type appends one row and nothing checks for repeats, so pressing the
            ' button twice adds the same periods twice.
            tDay.Rows.Add(Format(drv("STARTTIME"), "HH:mm"), Format(drv("ENDTIME"), "HH:mm"), drv("SCHCLASSID"))
        Next
    End Sub

    ''' <summary>
    ''' m218: takes the selected period back out of the grid of the button's day.
    ''' </summary>
    Private Sub bTcancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bTcancel1.Click, bTcancel2.Click, bTcancel3.Click, bTcancel4.Click, bTcancel5.Click, bTcancel6.Click, bTcancel7.Click
        Dim tDay As DataGridView = DayCtl("T", CInt(Microsoft.VisualBasic.Right(sender.Name, 1)))
        ' CurrentRow is Nothing when the grid is empty or has no current cell; the click then does
        ' nothing.
        If tDay.CurrentRow IsNot Nothing Then
            tDay.Rows.Remove(tDay.CurrentRow)
        End If
    End Sub

    ''' <summary>
    ''' Copies Monday's periods and overtime settings to Tuesday and each day after it up to
    ''' iLastDay (5 for Friday, 7 for Sunday); those days' own entries are replaced.
    ''' </summary>
    Private Sub CopyMonday(ByVal iLastDay As Integer)
        ' For example, iLastDay 5 covers days 2 to 5 (Tuesday to Friday); Monday itself is left
        ' unchanged.
        For iDay As Integer = 2 To iLastDay
            Dim tDay As DataGridView = DayCtl("T", iDay)
            ' Clearing first makes the copy replace the target day's periods rather than append to
            ' them.
            tDay.Rows.Clear()
            For Each r As DataGridViewRow In T1.Rows
                tDay.Rows.Add(r.Cells(0).Value, r.Cells(1).Value, r.Cells(2).Value)
            Next
            ' Both Must and NoMust are copied, so each pair keeps Monday's state.
            For Each sName As String In New String() {"beforOTcheck", "beforMust", "beforNoMust", "afterOTcheck", "afterMust", "afterNoMust"}
                DayCtl(sName, iDay).Checked = DayCtl(sName, 1).Checked
            Next
            For Each sName As String In New String() {"beforTimeStart", "beforTimeStop", "afterTimeStart", "afterTimeStop"}
                DayCtl(sName, iDay).Value = DayCtl(sName, 1).Value
            Next
        Next
    End Sub

    ''' <summary>
    ''' m231: Monday to Tuesday-Friday.
    ''' </summary>
    Private Sub btcoppymontofri_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btcoppymontofri.Click
        CopyMonday(5)
    End Sub

    ''' <summary>
    ''' m232: Monday to Tuesday-Sunday.
    ''' </summary>
    Private Sub btcopymontosun_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btcopymontosun.Click
        CopyMonday(7)
    End Sub

    ''' <summary>
    ''' m217: saves the week to NUM_RUN_DEIL for the plan named by My.Settings.NUMRUNID, one row
    ''' per period, each carrying its day's overtime settings, in place of the rows saved before;
    ''' then closes.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Try
            Call clsConn.ConnectDBsql(clsConn.DBConn)
            ' Deleting before inserting makes the new rows replace the old ones. The commands run
            ' without a transaction, so on an exception the delete and any inserts already run
            ' stay applied and the form remains open.
            Dim cmd As New OleDb.OleDbCommand("DELETE FROM NUM_RUN_DEIL WHERE NUM_RUNID = ?", clsConn.DBConn)
            cmd.Parameters.AddWithValue("@NUM_RUNID", CInt(My.Settings.NUMRUNID))
            cmd.ExecuteNonQuery()
            Dim sqlIns As String
            sqlIns = "INSERT INTO NUM_RUN_DEIL (NUM_RUNID, STARTTIME, ENDTIME, SDAYS, CSTBOvertime, STBOvertime, STOBOvertime, BEase,"
            sqlIns &= " CSTAOvertime, STAOvertime, STOAOvertime, AEase) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
            ' Days run 1 to 7 and rows in grid order, which is the order the rows are inserted.
            For iDay As Integer = 1 To 7
                Dim tDay As DataGridView = DayCtl("T", iDay)
                ' A day with an empty grid writes no row, so its overtime settings are not stored
                ' and are not restored on the next load.
                For iRow As Integer = 0 To tDay.Rows.Count - 1
                    cmd = New OleDb.OleDbCommand(sqlIns, clsConn.DBConn)
                    cmd.Parameters.AddWithValue("@NUM_RUNID", CInt(My.Settings.NUMRUNID))
                    ' The cell text, such as "08:30", is parsed by CDate into a time value.
                    cmd.Parameters.AddWithValue("@STARTTIME", CDate(tDay.Item(0, iRow).Value))
                    cmd.Parameters.AddWithValue("@ENDTIME", CDate(tDay.Item(1, iRow).Value))
                    ' Mod 7 turns day 7 into 0 for Sunday and leaves 1 to 6 unchanged, the reverse
                    ' of the mapping used when loading.
                    cmd.Parameters.AddWithValue("@SDAYS", iDay Mod 7)
                    ' IIf yields 1 or 0, the values showValue compares against when the plan is
                    ' reloaded.
                    cmd.Parameters.AddWithValue("@CSTBOvertime", IIf(DayCtl("beforOTcheck", iDay).Checked, 1, 0))
                    cmd.Parameters.AddWithValue("@STBOvertime", DayCtl("beforTimeStart", iDay).Value)
                    cmd.Parameters.AddWithValue("@STOBOvertime", DayCtl("beforTimeStop", iDay).Value)
                    ' Only Must is stored; NoMust is recovered on load as BEase = 0.
                    cmd.Parameters.AddWithValue("@BEase", IIf(DayCtl("beforMust", iDay).Checked, 1, 0))
                    cmd.Parameters.AddWithValue("@CSTAOvertime", IIf(DayCtl("afterOTcheck", iDay).Checked, 1, 0))
                    cmd.Parameters.AddWithValue("@STAOvertime", DayCtl("afterTimeStart", iDay).Value)
                    cmd.Parameters.AddWithValue("@STOAOvertime", DayCtl("afterTimeStop", iDay).Value)
                    cmd.Parameters.AddWithValue("@AEase", IIf(DayCtl("afterMust", iDay).Checked, 1, 0))
                    cmd.ExecuteNonQuery()
                Next
            Next
            If clsConn.DBConn.State = ConnectionState.Open Then
                clsConn.DBConn.Close()
            End If
            ' The form closes only after the delete and all inserts have succeeded.
            Me.Close()
        Catch ex As Exception
            ' On failure the connection is closed and the exception's message is shown, with
            ' nothing rolled back.
            If clsConn.DBConn.State = ConnectionState.Open Then clsConn.DBConn.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' m218: closes without saving.
    ''' </summary>
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Me.Close()
    End Sub

End Class
