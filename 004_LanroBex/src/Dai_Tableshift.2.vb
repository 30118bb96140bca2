Partial Public Class Dai_Tableshift
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each of the four Try blocks below is independent, so a failure in one still lets the later
    ''' steps run. Labelling, loading, chart drawing and logging happen in that order.
    ''' </summary>
    Private Sub Dai_Tableshift_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' The log entry written at the end uses Me.Text. This title must be set first, so the
            ' log records the title in the current language. If this line fails, the log gets the
            ' designer title instead.
            Me.Text = m117
            ' This assumes Tab3 has at least seven pages. With fewer, the indexer throws, and
            ' every label assignment after that point in this block is skipped.
            Tab3.TabPages(0).Text = m103
            Tab3.TabPages(1).Text = m104
            Tab3.TabPages(2).Text = m105
            Tab3.TabPages(3).Text = m106
            Tab3.TabPages(4).Text = m107
            Tab3.TabPages(5).Text = m108
            Tab3.TabPages(6).Text = m109

            ' The seven numbered sets of controls all get the same captions. Adding or removing a
            ' set means changing each group in this block, not only one.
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


            ' Every grid T1 to T7 needs at least three columns. A missing column throws and leaves
            ' the remaining headers and buttons untranslated.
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

            ' m218 is shared by ToolStripButton3 and all seven cancel buttons, so changing that
            ' string changes all of them.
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

            ' The GroupBox numbers do not follow the set order. Each pair here is one before box
            ' (m110) and one after box (m116), matching the beforOTcheck and afterOTcheck
            ' captions.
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
        ' If anything here throws, the rest of this block is skipped. In that case CheckOnClick
        ' stays at its designer value and the list items are not checked.
        Try
            ' This processes queued window messages, including paint and user input, before the
            ' values load. Event handlers reached this way can run while Load is still in
            ' progress.
            Application.DoEvents()
            ' This runs before showValue and SearchValCycle. Its own Try discards any exception,
            ' so it never stops this sequence.
            ListCheckbox()
            Try
                ' showValue has its own Try, so a failure while loading saved values does not
                ' prevent the list setup below.
                showValue()
            Catch ex As Exception

            End Try

            ' With CheckOnClick set, one click toggles an item's check box. Without it, the first
            ' click only selects the item.
            CheckedListBox1.CheckOnClick = True
            CheckedListBox2.CheckOnClick = True
            ' This must run before the loop below. The loop checks only the items present in
            ' CheckedListBox2 once this call returns.
            SearchValCycle()

            ' Whatever SearchValCycle put in the list ends up fully checked. An empty list skips
            ' the loop, because 0 To -1 has no iterations. SetItemChecked raises ItemCheck for
            ' each item, so any ItemCheck handler runs once per entry.
            For I As Integer = 0 To CheckedListBox2.Items.Count - 1
                CheckedListBox2.SetItemChecked(I, True) 'ให้กด check ทุก ตัว
            Next
        Catch ex As Exception

        End Try

        ' The chart is drawn only after the list boxes are set up. Its own Try keeps a chart
        ' failure from blocking the log entry.
        Try
            ' The chart source is the saved NUMRUNID setting, not a value chosen on this form.
            GanttChartvalue(My.Settings.NUMRUNID)
        Catch ex As Exception

        End Try
        Try
            ' The log entry is written on every load, even when earlier blocks failed. Any
            ' exception from the log call is discarded.
            clsConn.InsertSystemLog(My.Settings.USerNameLogin, Me.Text, USerBagLogin)
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' This attempts to mark every entry of CheckedListBox2 through its CheckedItems collection.
    ''' Any exception ends the loop and is discarded here.
    ''' </summary>
    Private Sub ListCheckbox()
        Try

            ' The loop bound comes from Items.Count while the writes go to CheckedItems, so the
            ' two collections must line up for every index to be reached.
            For I As Integer = 0 To CheckedListBox2.Items.Count - 1
                CheckedListBox2.CheckedItems.Item(I) = True 'ให้กด check ทุก ตัว
            Next
        Catch ex As Exception

        End Try

    End Sub

End Class
