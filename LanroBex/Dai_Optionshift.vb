' Lets the user assign one shift schedule from the NUM_RUN table to one employee for a date range.
' On load the form captions its controls from mdtext, across seven numbered sets (1 to 7) of check
' boxes, radio buttons, labels, text boxes, grids and buttons, then CallShiff fills ComboBox1 with
' the NUM_RUN rows. The caller must set SidEm before the user accepts, because Button1_Click
' writes that value as USERID into a new USER_OF_RUN row, together with the chosen schedule id and
' the two picker dates. CallShiff also leaves state for other code: the first schedule id goes
' into My.Settings, and the query text goes into Varmoduls.sqlval. DBConn is a shared connection
' that ConnectDBsql opens and this form closes after each database step.
Imports System.Data.SqlClient
Imports System.Data.OleDb
Partial Public Class Dai_Optionshift
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Controls of the seventh set; Load captions them the same way as sets 1 to 6.
    ''' </summary>
    Friend WithEvents afterTimeStart7 As System.Windows.Forms.TextBox
    Friend WithEvents afterNoMust7 As System.Windows.Forms.RadioButton
    Friend WithEvents afterMust7 As System.Windows.Forms.RadioButton
    Friend WithEvents aftertxtstop7 As System.Windows.Forms.Label
    Friend WithEvents aftertxtstart7 As System.Windows.Forms.Label
    Friend WithEvents afterOTcheck7 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox22 As System.Windows.Forms.GroupBox
    Friend WithEvents beforTimeStop7 As System.Windows.Forms.TextBox
    Friend WithEvents beforTimeStart7 As System.Windows.Forms.TextBox
    Friend WithEvents beforNoMust7 As System.Windows.Forms.RadioButton
    Friend WithEvents beforMust7 As System.Windows.Forms.RadioButton
    Friend WithEvents befortxtstop7 As System.Windows.Forms.Label
    Friend WithEvents befortxtstart7 As System.Windows.Forms.Label
    Friend WithEvents beforOTcheck7 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox23 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Grid of the seventh set; Load sets headers on its columns 0 to 2, so it needs at least three
    ''' columns.
    ''' </summary>
    Friend WithEvents T7 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents bTcancel7 As System.Windows.Forms.Button
    Friend WithEvents bTok7 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    ''' <summary>
    ''' Bound to the NUM_RUN rows in CallShiff; its SelectedValue is the schedule id that
    ''' Button1_Click stores.
    ''' </summary>
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' Holds whatever the caller passes through vSallID.
    ''' </summary>
    Dim vSallval As String
    ''' <summary>
    ''' Employee id that Button1_Click writes as USERID; it stays Nothing until the caller sets
    ''' SidEm.
    ''' </summary>
    Dim sValID As String

    ''' <summary>
    ''' Write-only, so callers can set the employee but can't read it back; set it before the user
    ''' clicks Button1.
    ''' </summary>
    Public WriteOnly Property SidEm As String
        Set(value As String)
            sValID = value
        End Set
    End Property
    Public WriteOnly Property vSallID As String
        Set(value As String)
            vSallval = value
        End Set
    End Property

    ''' <summary>
    ''' Labels every control from mdtext, then loads the schedule list. The two steps sit in
    ''' separate Try blocks, so a labeling failure still lets the schedules load. Labeling errors
    ''' are swallowed, a schedule-loading error is shown in a message, and the form opens anyway.
    ''' </summary>
    Private Sub Dai_Optionshift_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        Try
            ' One Try covers all the captioning, so the first failure skips every later
            ' assignment, for example Tab3 having fewer than seven pages or a grid having fewer
            ' than three columns. The skipped controls keep their designer text.
            Me.Tab3.TabPages(0).Text = mdtext.m103
            Me.Tab3.TabPages(1).Text = mdtext.m104
            Me.Tab3.TabPages(2).Text = mdtext.m105
            Me.Tab3.TabPages(3).Text = mdtext.m106
            Me.Tab3.TabPages(4).Text = mdtext.m107
            Me.Tab3.TabPages(5).Text = mdtext.m108
            Me.Tab3.TabPages(6).Text = mdtext.m109
            ' Each set's first check box gets m110 and its second gets m116. The same two captions
            ' recur on the group boxes further down.
            Me.beforOTcheck1.Text = mdtext.m110
            Me.beforOTcheck2.Text = mdtext.m110
            Me.beforOTcheck3.Text = mdtext.m110
            Me.beforOTcheck4.Text = mdtext.m110
            Me.beforOTcheck5.Text = mdtext.m110
            Me.beforOTcheck6.Text = mdtext.m110
            Me.beforOTcheck7.Text = mdtext.m110

            Me.afterOTcheck1.Text = mdtext.m116
            Me.afterOTcheck2.Text = mdtext.m116
            Me.afterOTcheck3.Text = mdtext.m116
            Me.afterOTcheck4.Text = mdtext.m116
            Me.afterOTcheck5.Text = mdtext.m116
            Me.afterOTcheck6.Text = mdtext.m116
            Me.afterOTcheck7.Text = mdtext.m116

            Me.GroupBox1.Text = mdtext.m2
            Me.GroupBox3.Text = mdtext.m116
            Me.GroupBox11.Text = mdtext.m2
            Me.GroupBox13.Text = mdtext.m2
            Me.GroupBox15.Text = mdtext.m2
            Me.GroupBox17.Text = mdtext.m2
            Me.GroupBox23.Text = mdtext.m2
            ' Each set's start and stop labels get m111 and m112, and its two radio buttons get
            ' m113 and m114.
            Me.befortxtstart1.Text = mdtext.m111
            Me.befortxtstop1.Text = mdtext.m112
            Me.beforMust1.Text = mdtext.m113
            Me.beforNoMust1.Text = mdtext.m114
            Me.befortxtstart2.Text = mdtext.m111
            Me.befortxtstop2.Text = mdtext.m112
            Me.beforMust2.Text = mdtext.m113
            Me.beforNoMust2.Text = mdtext.m114
            Me.befortxtstart3.Text = mdtext.m111
            Me.befortxtstop3.Text = mdtext.m112
            Me.beforMust3.Text = mdtext.m113
            Me.beforNoMust3.Text = mdtext.m114
            Me.befortxtstart4.Text = mdtext.m111
            Me.befortxtstop4.Text = mdtext.m112
            Me.beforMust4.Text = mdtext.m113
            Me.beforNoMust4.Text = mdtext.m114
            Me.befortxtstart5.Text = mdtext.m111
            Me.befortxtstop5.Text = mdtext.m112
            Me.beforMust5.Text = mdtext.m113
            Me.beforNoMust5.Text = mdtext.m114
            Me.befortxtstart6.Text = mdtext.m111
            Me.befortxtstop6.Text = mdtext.m112
            Me.beforMust6.Text = mdtext.m113
            Me.beforNoMust6.Text = mdtext.m114
            Me.befortxtstart7.Text = mdtext.m111
            Me.befortxtstop7.Text = mdtext.m112
            Me.beforMust7.Text = mdtext.m113
            Me.beforNoMust7.Text = mdtext.m114
            Me.aftertxtstart1.Text = mdtext.m111
            Me.aftertxtstop1.Text = mdtext.m112
            Me.afterMust1.Text = mdtext.m113
            Me.afterNoMust1.Text = mdtext.m114
            Me.aftertxtstart2.Text = mdtext.m111
            Me.aftertxtstop2.Text = mdtext.m112
            Me.afterMust2.Text = mdtext.m113
            Me.afterNoMust2.Text = mdtext.m114
            Me.aftertxtstart3.Text = mdtext.m111
            Me.aftertxtstop3.Text = mdtext.m112
            Me.afterMust3.Text = mdtext.m113
            Me.afterNoMust3.Text = mdtext.m114
            Me.aftertxtstart4.Text = mdtext.m111
            Me.aftertxtstop4.Text = mdtext.m112
            Me.afterMust4.Text = mdtext.m113
            Me.afterNoMust4.Text = mdtext.m114
            Me.aftertxtstart5.Text = mdtext.m111
            Me.aftertxtstop5.Text = mdtext.m112
            Me.afterMust5.Text = mdtext.m113
            Me.afterNoMust5.Text = mdtext.m114
            Me.aftertxtstart6.Text = mdtext.m111
            Me.aftertxtstop6.Text = mdtext.m112
            Me.afterMust6.Text = mdtext.m113
            Me.afterNoMust6.Text = mdtext.m114
            Me.aftertxtstart7.Text = mdtext.m111
            Me.aftertxtstop7.Text = mdtext.m112
            Me.afterMust7.Text = mdtext.m113
            Me.afterNoMust7.Text = mdtext.m114
            ' Every grid gets the same headers. Columns 0 and 1 reuse the start and stop captions
            ' of the labels, and column 2 gets m115.
            Me.T1.Columns(0).HeaderText = mdtext.m111
            Me.T1.Columns(1).HeaderText = mdtext.m112
            Me.T1.Columns(2).HeaderText = mdtext.m115
            Me.T2.Columns(0).HeaderText = mdtext.m111
            Me.T2.Columns(1).HeaderText = mdtext.m112
            Me.T2.Columns(2).HeaderText = mdtext.m115
            Me.T3.Columns(0).HeaderText = mdtext.m111
            Me.T3.Columns(1).HeaderText = mdtext.m112
            Me.T3.Columns(2).HeaderText = mdtext.m115
            Me.T4.Columns(0).HeaderText = mdtext.m111
            Me.T4.Columns(1).HeaderText = mdtext.m112
            Me.T4.Columns(2).HeaderText = mdtext.m115
            Me.T5.Columns(0).HeaderText = mdtext.m111
            Me.T5.Columns(1).HeaderText = mdtext.m112
            Me.T5.Columns(2).HeaderText = mdtext.m115
            Me.T6.Columns(0).HeaderText = mdtext.m111
            Me.T6.Columns(1).HeaderText = mdtext.m112
            Me.T6.Columns(2).HeaderText = mdtext.m115
            Me.T7.Columns(0).HeaderText = mdtext.m111
            Me.T7.Columns(1).HeaderText = mdtext.m112
            Me.T7.Columns(2).HeaderText = mdtext.m115
            ' All seven sets share the same two button captions, m214 and m218.
            Me.bTok1.Text = mdtext.m214
            Me.bTcancel1.Text = mdtext.m218
            Me.bTok2.Text = mdtext.m214
            Me.bTcancel2.Text = mdtext.m218
            Me.bTok3.Text = mdtext.m214
            Me.bTcancel3.Text = mdtext.m218
            Me.bTok4.Text = mdtext.m214
            Me.bTcancel4.Text = mdtext.m218
            Me.bTok5.Text = mdtext.m214
            Me.bTcancel5.Text = mdtext.m218
            Me.bTok6.Text = mdtext.m214
            Me.bTcancel6.Text = mdtext.m218
            Me.bTok7.Text = mdtext.m214
            Me.bTcancel7.Text = mdtext.m218
            Me.GroupBox2.Text = mdtext.m2
            Me.GroupBox12.Text = mdtext.m110
            Me.GroupBox5.Text = mdtext.m110
            Me.GroupBox14.Text = mdtext.m110
            Me.GroupBox6.Text = mdtext.m116
            Me.GroupBox16.Text = mdtext.m110
            Me.GroupBox7.Text = mdtext.m116
            Me.GroupBox18.Text = mdtext.m110
            Me.GroupBox8.Text = mdtext.m116
            Me.GroupBox20.Text = mdtext.m110
            Me.GroupBox9.Text = mdtext.m116
            Me.GroupBox22.Text = mdtext.m110
            Me.GroupBox10.Text = mdtext.m116
        Catch ex As Exception

        End Try

        Try

            ' Handles pending window messages so the form can paint before the query in CallShiff
            ' blocks the thread.
            Application.DoEvents()
            ' Errors from CallShiff, such as a failing query in da.Fill, land in the Catch below
            ' and show as a message box.
            CallShiff()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub CallShiff()
        ' A connection failure is swallowed here, so it shows up later as an error from da.Fill,
        ' which Load reports.
        Try
            ConnectDBsql(DBConn)
        Catch ex As Exception

        End Try

        Dim sqlval As String
        sqlval = ""
        ' There is no WHERE or ORDER BY clause, so every schedule row comes back in whatever order
        ' the database returns them.
        sqlval = " SELECT NUM_RUNID,NAME"
        sqlval = sqlval & " FROM NUM_RUN"
        ' Fill opens DBConn itself if it is closed, and afterwards leaves the connection in the
        ' state it found it.
        Dim da As New System.Data.OleDb.OleDbDataAdapter(sqlval, DBConn)
        Dim ds As New DataSet
        da.Fill(ds, "bd")
        ' The explicit close keeps the shared connection from staying open when ConnectDBsql left
        ' it open.
        If DBConn.State = ConnectionState.Open Then
            DBConn.Close()
        End If
        ' With no rows, ComboBox1 stays unbound and SelectedValue is Nothing, so Button1_Click
        ' stores nothing. The saved setting also keeps its earlier value.
        If ds.Tables(0).Rows.Count = 0 Then

        Else
            Try
                ' Saves the id of the first returned row, not the user's later choice, and Save
                ' keeps it for the next run. A failure here doesn't stop the binding below.
                My.Settings.NUMRUNIDEMPLO = ds.Tables(0).Rows(0).Item("NUM_RUNID").ToString
                My.Settings.Save()
            Catch ex As Exception

            End Try
            ' After binding, the combo shows column 1 (NAME) and yields column 0 (NUM_RUNID). For
            ' example, rows (3, A) and (5, B) list A and B, and picking B gives SelectedValue 5.
            ' The first row is preselected.
            ComboBox1.DataSource = ds.Tables(0)
            ComboBox1.ValueMember = ds.Tables(0).Columns(0).ColumnName
            ComboBox1.DisplayMember = ds.Tables(0).Columns(1).ColumnName


        End If



        Try
            ' Publishes the query text through the shared Varmoduls.sqlval, even when no rows came
            ' back.
            Varmoduls.sqlval = sqlval
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Accept: gives the employee set through SidEm the shift chosen in ComboBox1, from the Begin
    ''' date to the End date, as one row of USER_OF_RUN, and closes. With no shift to choose,
    ''' nothing is stored.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Try
            ' With an unbound or empty combo there is nothing to store, so the click does nothing
            ' and the form stays open.
            If ComboBox1.SelectedValue Is Nothing Then Exit Sub
            ConnectDBsql(DBConn)
            Dim sqlIns As String
            ' OleDb binds the ? markers by position, not by name. The four AddWithValue calls
            ' below must therefore stay in the column order of this statement, and their names are
            ' ignored.
            sqlIns = "INSERT INTO USER_OF_RUN (USERID, NUM_OF_RUN_ID, STARTDATE, ENDDATE) VALUES (?, ?, ?, ?)"
            Dim cmd As New OleDbCommand(sqlIns, DBConn)
            cmd.Parameters.AddWithValue("@USERID", sValID)
            cmd.Parameters.AddWithValue("@NUM_OF_RUN_ID", ComboBox1.SelectedValue)
            ' .Date drops the time of day, so a picker showing 14:30 is stored as 00:00 of the
            ' same day. Both dates are stored as picked, with no check that the start falls before
            ' the end.
            cmd.Parameters.AddWithValue("@STARTDATE", DateTimePicker1.Value.Date)
            cmd.Parameters.AddWithValue("@ENDDATE", DateTimePicker2.Value.Date)
            cmd.ExecuteNonQuery()
            ' Closes the shared connection that ConnectDBsql opened above, once the row is
            ' written.
            If DBConn.State = ConnectionState.Open Then
                DBConn.Close()
            End If
            ' The form closes only after a successful insert. On an exception the message box
            ' appears and the form stays open, so the user can try again.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Cancel: closes without storing anything.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        ' Nothing is written, so any row already stored for this employee stays unchanged.
        Me.Close()
    End Sub
End Class
