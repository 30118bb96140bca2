''' <summary>
''' Exercises the weekly shift editor Dai_Tableshift, the viewer frm_Table and the assignment dialog
''' Dai_Optionshift. Each day has a grid, T1 to T7, of start/end periods plus before- and
''' after-overtime check boxes. Periods flattens a grid into "start-end" strings for comparison.
''' Tests that use the database first delete its file, so Db.Sql rebuilds it through the program's
''' own connection before any seeding.
''' </summary>
Public Class ShiftTests

    ''' <summary>A day grid's periods as "start-end".</summary>
    Private Shared Function Periods(ByVal grid As DataGridView) As String()
        ' The cells are joined with &, so an empty end cell yields "08:00-".
        Return grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(0).Value & "-" & r.Cells(1).Value)).ToArray()
    End Function

    <Fact>
    Public Sub AWeekSavedThroughDaiTableshiftShowsAgainOnFrmTable()
        ' With the file gone, the next Sql call recreates the database through ConnectDBsql,
        ' giving a fresh schema.
        IO.File.Delete(DbFile())
        ' The times carry the date 1899-12-30, which is dropped when the period shows as
        ' 13:00-22:00.
        Sql("INSERT INTO SCHCLASS (SCHNAME, STARTTIME, ENDTIME) VALUES ('Late', '1899-12-30 13:00:00', '1899-12-30 22:00:00')")
        LanroBex.My.Settings.NUMRUNID = "1"
        Dim main As New LanroBex.MDIParentmain()
        main.Show()
        Try
            main.mnuTableshift.PerformClick()
            Dim ts = Assert.IsType(Of LanroBex.Dai_Tableshift)(Assert.Single(main.MdiChildren))
            ' bTok1 adds the checked classes to the first day, 08:00-17:00 and Late. The first
            ' class is then unchecked, so bTok7 adds only Late to the seventh day.
            ts.bTok1.PerformClick()
            ts.CheckedListBox2.SetItemChecked(0, False)
            ts.Tab3.SelectedIndex = 6
            ts.bTok7.PerformClick()
            ts.beforOTcheck1.Checked = True
            ts.afterOTcheck7.Checked = True
            ' ToolStripButton1 saves; frm_Table, opened next, must read the same periods and
            ' overtime flags back.
            ts.ToolStripButton1.PerformClick()

            main.mnuTable.PerformClick()
            Dim t = main.MdiChildren.OfType(Of LanroBex.frm_Table).Single()
            Assert.Equal({"08:00-17:00", "13:00-22:00"}, Periods(t.T1))
            Assert.Equal({"13:00-22:00"}, Periods(t.T7))
            Assert.All({t.T2, t.T3, t.T4, t.T5, t.T6}, Sub(g) Assert.Empty(Periods(g)))
            Assert.Equal({True, False, False, True},
                         {t.beforOTcheck1.Checked, t.afterOTcheck1.Checked, t.beforOTcheck7.Checked, t.afterOTcheck7.Checked})
        Finally
            main.Close()
        End Try
    End Sub

    <Fact>
    Public Sub CopyingMondayToTuesdayFridayLeavesSaturdayAndSunday()
        Dim f As New LanroBex.Dai_Tableshift()
        f.Show()
        Try
            f.T1.Rows.Add("08:00", "17:00")
            f.afterOTcheck1.Checked = True
            f.T3.Rows.Add("10:00", "11:00")
            f.T6.Rows.Add("09:00", "12:00")
            ' T1 and its after-overtime flag are copied to T2 to T5, replacing what T3 held; T6
            ' and T7 keep their own contents.
            f.btcoppymontofri.PerformClick()
            Assert.All({f.T2, f.T3, f.T4, f.T5}, Sub(g) Assert.Equal({"08:00-17:00"}, Periods(g)))
            Assert.Equal({True, True, True, True}, {f.afterOTcheck2.Checked, f.afterOTcheck3.Checked, f.afterOTcheck4.Checked, f.afterOTcheck5.Checked})
            Assert.Equal({"09:00-12:00"}, Periods(f.T6))
            Assert.Empty(Periods(f.T7))
            Assert.False(f.afterOTcheck6.Checked OrElse f.afterOTcheck7.Checked)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub AcceptGivesTheEmployeeTheChosenShiftFromBeginToEnd()
        IO.File.Delete(DbFile())
        Sql("INSERT INTO NUM_RUN (NUM_RUNID, NAME) VALUES (2, 'Night')")
        Dim f As New LanroBex.Dai_Optionshift With {.SidEm = "7"}
        f.Show()
        ' 2L matches the 64-bit integer that SQLite returns for NUM_RUNID.
        f.ComboBox1.SelectedValue = 2L
        f.DateTimePicker1.Value = #1/1/2024#
        f.DateTimePicker2.Value = #1/31/2024#
        f.Button1.PerformClick()
        Dim row = Assert.Single(Sql("SELECT USERID, NUM_OF_RUN_ID, STARTDATE, ENDDATE FROM USER_OF_RUN").Rows.Cast(Of DataRow))
        ' One row covers the whole range: SidEm "7" is stored as USERID 7, along with both chosen
        ' dates.
        Assert.Equal({7L, 2L, #1/1/2024#, #1/31/2024#}, row.ItemArray)
        ' Accepting also hides the dialog.
        Assert.False(f.Visible)
    End Sub

    <Fact>
    Public Sub AcceptWithNoShiftToChooseStoresNone()
        IO.File.Delete(DbFile())
        Sql("DELETE FROM NUM_RUN")
        Dim f As New LanroBex.Dai_Optionshift With {.SidEm = "7"}
        f.Show()
        Try
            ' With NUM_RUN empty there is nothing to choose, and accepting must write no row.
            f.Button1.PerformClick()
            Assert.Empty(Sql("SELECT * FROM USER_OF_RUN").Rows)
        Finally
            f.Close()
        End Try
    End Sub

End Class
