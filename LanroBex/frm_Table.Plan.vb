' Loads the detail rows of one plan from the database and shows them on this form, split across
' seven day groups. On load the form passes the stored plan ID to SiftTablevalue. That method
' first empties the seven grids T1–T7 and, through TextClear, the matching overtime check boxes
' and time boxes, then queries over the shared clsConn.DBConn connection. Each returned row is
' routed by its SDAYS value to one group: its start and end times become a new grid row, and its
' before and after overtime settings fill that group's controls. Because the clearing runs before
' the query, a plan with no rows, or a query that fails, leaves every group empty.
Imports ADODB
Imports System.Data
Partial Public Class frm_Table
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Refills all seven day groups for the plan whose NUM_RUNID is vNumID. The work runs in three
    ''' separate Try blocks, so a failure while clearing grids or controls does not stop the query.
    ''' A failure in the query or while filling rows jumps to the last Catch, which only closes the
    ''' connection, and rows already added stay on screen. Every exception is caught inside, so the
    ''' caller sees no error and learns the outcome only from what the form shows.
    ''' </summary>
    Private Function SiftTablevalue(ByVal vNumID As String) As Boolean
        Try
            ' Old rows must go first because the loop below only appends; without this, opening
            ' another plan would stack its times under the previous plan's rows.
            T1.Rows.Clear()
            T2.Rows.Clear()
            T3.Rows.Clear()
            T4.Rows.Clear()
            T5.Rows.Clear()
            T6.Rows.Clear()
            T7.Rows.Clear()
            ' Unbinding each grid lets the loop add rows by hand with Rows.Add, which a
            ' DataGridView refuses while a data source is bound.
            T1.DataSource = Nothing
            T2.DataSource = Nothing
            T3.DataSource = Nothing
            T4.DataSource = Nothing
            T5.DataSource = Nothing
            T6.DataSource = Nothing
            T7.DataSource = Nothing
        Catch ex As Exception

        End Try
        ' Resetting the overtime controls before the query is what makes a day with no overtime
        ' show blank times: the loop writes the time boxes only when a flag equals 1 and otherwise
        ' relies on them already being empty.
        Try
            TextClear()
        Catch ex As Exception

        End Try
        Try
            ' Prepares the shared connection that the adapter below uses; it is closed right after
            ' Fill and again in the final Catch, so it is not held open while the controls are
            ' filled.
            Call clsConn.ConnectDBsql(clsConn.DBConn)
            Dim sqlTablevalue As String

            ' Selects each detail row's start and end time and its day number SDAYS. For both
            ' before and after overtime it also selects a flag column, a start time, a stop time
            ' and a setting read as zero or non-zero (BEase, AEase). The inner join keeps only
            ' detail rows whose NUM_RUNID also exists in NUM_RUN.
            sqlTablevalue = "  SELECT  NUM_RUN_DEIL.STARTTIME, NUM_RUN_DEIL.ENDTIME, NUM_RUN_DEIL.SDAYS, NUM_RUN_DEIL.CSTBOvertime, NUM_RUN_DEIL.STBOvertime, "
            sqlTablevalue &= " NUM_RUN_DEIL.STOBOvertime, NUM_RUN_DEIL.BEase, NUM_RUN_DEIL.CSTAOvertime, NUM_RUN_DEIL.STAOvertime, "
            sqlTablevalue &= "  NUM_RUN_DEIL.STOAOvertime, NUM_RUN_DEIL.AEase"
            sqlTablevalue &= " FROM         NUM_RUN INNER JOIN"
            sqlTablevalue &= "      NUM_RUN_DEIL ON NUM_RUN.NUM_RUNID = NUM_RUN_DEIL.NUM_RUNID"

            ' CInt turns the ID text into a number before it joins the SQL text, so "12" becomes
            ' 12 and a fraction is rounded ("7.5" becomes 8). Text that is not numeric throws
            ' here, which skips the query and leaves all groups cleared.
            sqlTablevalue &= "  WHERE     (NUM_RUN_DEIL.NUM_RUNID = " & CInt(vNumID) & ")"
            ' The DataSet is new on each call, so Tables(0) below is the one table that Fill
            ' creates under the name Tdp.
            Dim Oada As New OleDb.OleDbDataAdapter(sqlTablevalue, clsConn.DBConn)
            Dim MyDataset As New DataSet
            Dim sTimBuchang As String
            Dim iRow As Integer
            Dim iRecStatus As Integer

            ' Fill opens the connection itself if it is closed and closes it again afterwards; if
            ' it was already open, Fill leaves it open, which is why its state is checked next.
            Oada.Fill(MyDataset, "Tdp")

            ' Closing here, before any row is shown, means the long control-filling loop below
            ' runs with no open connection.
            If clsConn.DBConn.State = ConnectionState.Open Then
                clsConn.DBConn.Close()
            End If

            ' With no rows the loop is skipped, and the grids and controls keep the empty state
            ' set above.
            If Not MyDataset.Tables(0).Rows.Count = 0 Then

                ' Rows are handled in the order the query returns them, and the SQL has no ORDER
                ' BY, so row order within a grid follows the database. A day gets one grid row per
                ' record, but each record overwrites that day's overtime controls, so the controls
                ' show the last record read for the day.
                For iRow = 0 To MyDataset.Tables(0).Rows.Count - 1

                    sTimBuchang = MyDataset.Tables(0).Rows(iRow).Item("STARTTIME").ToString

                    iRecStatus = T1.Rows.Count
                    ' SDAYS picks the group: values 1 to 6 go to grids T1–T6 and the controls
                    ' ending in 1–6, and 0 goes to T7 and the controls ending in 7. A row with
                    ' SDAYS = 3 fills beforOTcheck3 and adds a row to T3. Any other whole number
                    ' matches no Case, so the row is passed over without error. A value CInt
                    ' cannot convert throws to the outer Catch and ends the loop.
                    Select Case CInt(MyDataset.Tables(0).Rows(iRow).Item("SDAYS"))
                        Case 1
                            ' This Try covers only the overtime controls. If a flag column cannot
                            ' be converted, the rest of this row's overtime settings are skipped,
                            ' but the grid row below is still added because it sits outside the
                            ' Try.
                            Try
                                ' Only a flag equal to 1 turns before-overtime on; any other
                                ' number leaves it unchecked. When it is on, the start box, the
                                ' stop box and the BEase pair are set from this row.
                                If CInt(MyDataset.Tables(0).Rows(iRow).Item("CSTBOVertime")) = 1 Then
                                    beforOTcheck1.CheckState = CheckState.Checked

                                    Try
                                        ' Format with "HH:mm" gives a 24-hour time without
                                        ' seconds, so a stored 17:45:30 shows as "17:45". If
                                        ' formatting throws, the box is set empty.
                                        beforTimeStart1.Text = Format(MyDataset.Tables(0).Rows(iRow).Item("STBOVertime"), "HH:mm")
                                    Catch ex As Exception
                                        beforTimeStart1.Text = ""
                                    End Try
                                    Try
                                        beforTimeStop1.Text = Format(MyDataset.Tables(0).Rows(iRow).Item("STOBOVertime"), "HH:mm")
                                    Catch ex As Exception
                                        beforTimeStop1.Text = ""
                                    End Try
                                    ' BEase is read as a two-way choice: 0 selects beforNoMust1,
                                    ' and any non-zero value, such as 2, selects beforMust1. Both
                                    ' buttons are set explicitly, so after this branch exactly one
                                    ' of the pair is checked.
                                    If CInt(MyDataset.Tables(0).Rows(iRow).Item("BEase")) = 0 Then
                                        beforNoMust1.Checked = True
                                        beforMust1.Checked = False
                                    Else
                                        beforNoMust1.Checked = False
                                        beforMust1.Checked = True
                                    End If
                                Else
                                    ' With the flag off, the time boxes stay as TextClear left
                                    ' them. The Must and NoMust buttons are not touched here, and
                                    ' TextClear does not reset them either, so they keep their
                                    ' earlier state.
                                    beforOTcheck1.CheckState = CheckState.Unchecked
                                End If

                                ' After-overtime follows the same rule as before-overtime.
                                ' CSTAOvertime is its flag, STAOvertime and STOAOvertime are its
                                ' times, and AEase is its Must choice.
                                If CInt(MyDataset.Tables(0).Rows(iRow).Item("CSTAOVertime")) = 1 Then
                                    afterOTcheck1.CheckState = CheckState.Checked
                                    Try
                                        afterTimeStart1.Text = Format(MyDataset.Tables(0).Rows(iRow).Item("STAOVertime"), "HH:mm")
                                    Catch ex As Exception
                                        afterTimeStart1.Text = ""
                                    End Try

                                    Try
                                        afterTimeStop1.Text = Format(MyDataset.Tables(0).Rows(iRow).Item("STOAOVertime"), "HH:mm")
                                    Catch ex As Exception
                                        afterTimeStop1.Text = ""
                                    End Try
                                    ' AEase = 0 selects afterNoMust1; any other value selects
                                    ' afterMust1.
                                    If CInt(MyDataset.Tables(0).Rows(iRow).Item("AEase")) = 0 Then
                                        afterNoMust1.Checked = True
                                        afterMust1.Checked = False
                                    Else
                                        afterNoMust1.Checked = False
                                        afterMust1.Checked = True
                                    End If
                                Else
                                    afterOTcheck1.CheckState = CheckState.Unchecked
                                End If
                            Catch ex As Exception

                            End Try
                            ' Each day-1 record adds one grid row: column 0 gets the start time
                            ' and column 1 the end time, both as HH:mm. A formatting failure here
                            ' is not caught locally, so it reaches the outer Catch and stops the
                            ' loop for all later records.
                            T1.Rows.Add()
                            T1.Item(0, T1.Rows.Count - 1).Value = Format(MyDataset.Tables(0).Rows(iRow).Item("STARTTIME"), "HH:mm") '上班时间
                            T1.Item(1, T1.Rows.Count - 1).Value = Format(MyDataset.Tables(0).Rows(iRow).Item("ENDTIME"), "HH:mm") '下班时间

                        ' Days 2 to 6 repeat the day-1 steps exactly, each writing only to its own
                        ' numbered controls and grid. Any change to the field handling has to be
                        ' made in every Case to keep the days alike.
                        Case 2
                            Try
                                ' For a day-2 row with CSTBOvertime = 1, STBOvertime 07:00 and
                                ' STOBOvertime 08:00, beforTimeStart2 shows "07:00" and
                                ' beforTimeStop2 shows "08:00".
                                If CInt(MyDataset.Tables(0).Rows(iRow).Item("CSTBOVertime")) = 1 Then
                                    beforOTcheck2.CheckState = CheckState.Checked
                                    Try
                                        beforTimeStart2.Text = Format(MyDataset.Tables(0).Rows(iRow).Item("STBOVertime"), "HH:mm")
                                    Catch ex As Exception
                                        beforTimeStart2.Text = ""
                                    End Try

                                    Try
                                        beforTimeStop2.Text = Format(MyDataset.Tables(0).Rows(iRow).Item("STOBOVertime"), "HH:mm")
                                    Catch ex As Exception
                                        beforTimeStop2.Text = ""
                                    End Try
                                    If CInt(MyDataset.Tables(0).Rows(iRow).Item("BEase")) = 0 Then
                                        beforNoMust2.Checked = True
                                        beforMust2.Checked = False
                                    Else
                                        beforNoMust2.Checked = False
                                        beforMust2.Checked = True
                                    End If
                                Else
                                    beforOTcheck2.CheckState = CheckState.Unchecked
                                End If

                                ' The after check does not depend on the before check. A row with
                                ' CSTBOvertime = 0 and CSTAOvertime = 1 leaves beforOTcheck2
                                ' unchecked but fills all the after controls.
                                If CInt(MyDataset.Tables(0).Rows(iRow).Item("CSTAOVertime")) = 1 Then
                                    afterOTcheck2.CheckState = CheckState.Checked
                                    Try
                                        afterTimeStart2.Text = Format(MyDataset.Tables(0).Rows(iRow).Item("STAOVertime"), "HH:mm")
                                    Catch ex As Exception
                                        afterTimeStart2.Text = ""
                                    End Try

                                    Try
                                        afterTimeStop2.Text = Format(MyDataset.Tables(0).Rows(iRow).Item("STOAOVertime"), "HH:mm")
                                    Catch ex As Exception
                                        afterTimeStop2.Text = ""
                                    End Try
                                    If CInt(MyDataset.Tables(0).Rows(iRow).Item("AEase")) = 0 Then
                                        afterNoMust2.Checked = True
                                        afterMust2.Checked = False
                                    Else
                                        afterNoMust2.Checked = False
                                        afterMust2.Checked = True
                                    End If
                                Else
                                    afterOTcheck2.CheckState = CheckState.Unchecked
                                End If
                            Catch ex As Exception

                            End Try
                            ' The grid row is added after the overtime Try, so day 2 still lists
                            ' its working times when its overtime flags cannot be read.
                            T2.Rows.Add()
                            T2.Item(0, T2.Rows.Count - 1).Value = Format(MyDataset.Tables(0).Rows(iRow).Item("STARTTIME"), "HH:mm") '上班时间
                            T2.Item(1, T2.Rows.Count - 1).Value = Format(MyDataset.Tables(0).Rows(iRow).Item("ENDTIME"), "HH:mm") '下班时间
                        Case 3
                            Try
                                ' For day 3, a flag of 0, or any value other than 1, leaves
                                ' beforOTcheck3 unchecked and beforTimeStart3 and beforTimeStop3
                                ' empty from TextClear.
                                If CInt(MyDataset.Tables(0).Rows(iRow).Item("CSTBOVertime")) = 1 Then
                                    beforOTcheck3.CheckState = CheckState.Checked
                                    Try
                                        beforTimeStart3.Text = Format(MyDataset.Tables(0).Rows(iRow).Item("STBOVertime"), "HH:mm")
                                    Catch ex As Exception
                                        beforTimeStart3.Text = ""
                                    End Try

                                    Try
                                        beforTimeStop3.Text = Format(MyDataset.Tables(0).Rows(iRow).Item("STOBOVertime"), "HH:mm")
                                    Catch ex As Exception
                                        beforTimeStop3.Text = ""
                                    End Try
                                    If CInt(MyDataset.Tables(0).Rows(iRow).Item("BEase")) = 0 Then
                                        beforNoMust3.Checked = True
                                        beforMust3.Checked = False
                                    Else
                                        beforNoMust3.Checked = False
                                        beforMust3.Checked = True
                                    End If
                                Else
                                    beforOTcheck3.CheckState = CheckState.Unchecked
                                End If

                                If CInt(MyDataset.Tables(0).Rows(iRow).Item("CSTAOVertime")) = 1 Then
                                    afterOTcheck3.CheckState = CheckState.Checked
                                    Try
                                        afterTimeStart3.Text = Format(MyDataset.Tables(0).Rows(iRow).Item("STAOVertime"), "HH:mm")
                                    Catch ex As Exception
                                        afterTimeStart3.Text = ""
                                    End Try

                                    Try
                                        afterTimeStop3.Text = Format(MyDataset.Tables(0).Rows(iRow).Item("STOAOVertime"), "HH:mm")
                                    Catch ex As Exception
                                        afterTimeStop3.Text = ""
                                    End Try
                                    If CInt(MyDataset.Tables(0).Rows(iRow).Item("AEase")) = 0 Then
                                        afterNoMust3.Checked = True
                                        afterMust3.Checked = False
                                    Else
                                        afterNoMust3.Checked = False
                                        afterMust3.Checked = True
                                    End If
                                Else
                                    afterOTcheck3.CheckState = CheckState.Unchecked
                                End If
                            Catch ex As Exception

                            End Try
                            T3.Rows.Add()
                            T3.Item(0, T3.Rows.Count - 1).Value = Format(MyDataset.Tables(0).Rows(iRow).Item("STARTTIME"), "HH:mm") '上班时间
                            T3.Item(1, T3.Rows.Count - 1).Value = Format(MyDataset.Tables(0).Rows(iRow).Item("ENDTIME"), "HH:mm") '下班时间
                        Case 4
                            Try
                                ' Day 4 follows the same pattern; only the numbered controls and
                                ' the target grid T4 change.
                                If CInt(MyDataset.Tables(0).Rows(iRow).Item("CSTBOVertime")) = 1 Then
                                    beforOTcheck4.CheckState = CheckState.Checked
                                    Try
                                        beforTimeStart4.Text = Format(MyDataset.Tables(0).Rows(iRow).Item("STBOVertime"), "HH:mm")
                                    Catch ex As Exception
                                        beforTimeStart4.Text = ""
                                    End Try

                                    Try
                                        beforTimeStop4.Text = Format(MyDataset.Tables(0).Rows(iRow).Item("STOBOVertime"), "HH:mm")
                                    Catch ex As Exception
                                        beforTimeStop4.Text = ""
                                    End Try
                                    If CInt(MyDataset.Tables(0).Rows(iRow).Item("BEase")) = 0 Then
                                        beforNoMust4.Checked = True
                                        beforMust4.Checked = False
                                    Else
                                        beforNoMust4.Checked = False
                                        beforMust4.Checked = True
                                    End If
                                Else
                                    beforOTcheck4.CheckState = CheckState.Unchecked
                                End If

                                If CInt(MyDataset.Tables(0).Rows(iRow).Item("CSTAOVertime")) = 1 Then
                                    afterOTcheck4.CheckState = CheckState.Checked
                                    Try
                                        afterTimeStart4.Text = Format(MyDataset.Tables(0).Rows(iRow).Item("STAOVertime"), "HH:mm")
                                    Catch ex As Exception
                                        afterTimeStart4.Text = ""
                                    End Try

                                    Try
                                        afterTimeStop4.Text = Format(MyDataset.Tables(0).Rows(iRow).Item("STOAOVertime"), "HH:mm")
                                    Catch ex As Exception
                                        afterTimeStop4.Text = ""
                                    End Try
                                    If CInt(MyDataset.Tables(0).Rows(iRow).Item("AEase")) = 0 Then
                                        afterNoMust4.Checked = True
                                        afterMust4.Checked = False
                                    Else
                                        afterNoMust4.Checked = False
                                        afterMust4.Checked = True
                                    End If
                                Else
                                    afterOTcheck4.CheckState = CheckState.Unchecked
                                End If
                            Catch ex As Exception

                            End Try
                            T4.Rows.Add()
                            T4.Item(0, T4.Rows.Count - 1).Value = Format(MyDataset.Tables(0).Rows(iRow).Item("STARTTIME"), "HH:mm") '上班时间
                            T4.Item(1, T4.Rows.Count - 1).Value = Format(MyDataset.Tables(0).Rows(iRow).Item("ENDTIME"), "HH:mm") '下班时间
                        Case 5
                            Try
                                If CInt(MyDataset.Tables(0).Rows(iRow).Item("CSTBOVertime")) = 1 Then
                                    beforOTcheck5.CheckState = CheckState.Checked
                                    Try
                                        beforTimeStart5.Text = Format(MyDataset.Tables(0).Rows(iRow).Item("STBOVertime"), "HH:mm")
                                    Catch ex As Exception
                                        beforTimeStart5.Text = ""
                                    End Try

                                    Try
                                        beforTimeStop5.Text = Format(MyDataset.Tables(0).Rows(iRow).Item("STOBOVertime"), "HH:mm")
                                    Catch ex As Exception
                                        beforTimeStop5.Text = ""
                                    End Try
                                    If CInt(MyDataset.Tables(0).Rows(iRow).Item("BEase")) = 0 Then
                                        beforNoMust5.Checked = True
                                        beforMust5.Checked = False
                                    Else
                                        beforNoMust5.Checked = False
                                        beforMust5.Checked = True
                                    End If
                                Else
                                    beforOTcheck5.CheckState = CheckState.Unchecked
                                End If

                                If CInt(MyDataset.Tables(0).Rows(iRow).Item("CSTAOVertime")) = 1 Then
                                    afterOTcheck5.CheckState = CheckState.Checked
                                    Try
                                        afterTimeStart5.Text = Format(MyDataset.Tables(0).Rows(iRow).Item("STAOVertime"), "HH:mm")
                                    Catch ex As Exception
                                        afterTimeStart5.Text = ""
                                    End Try

                                    Try
                                        afterTimeStop5.Text = Format(MyDataset.Tables(0).Rows(iRow).Item("STOAOVertime"), "HH:mm")
                                    Catch ex As Exception
                                        afterTimeStop5.Text = ""
                                    End Try
                                    If CInt(MyDataset.Tables(0).Rows(iRow).Item("AEase")) = 0 Then
                                        afterNoMust5.Checked = True
                                        afterMust5.Checked = False
                                    Else
                                        afterNoMust5.Checked = False
                                        afterMust5.Checked = True
                                    End If
                                Else
                                    afterOTcheck5.CheckState = CheckState.Unchecked
                                End If
                            Catch ex As Exception

                            End Try
                            ' A second SDAYS = 5 record adds a second row to T5 and overwrites the
                            ' day-5 overtime controls with its own values.
                            T5.Rows.Add()
                            T5.Item(0, T5.Rows.Count - 1).Value = Format(MyDataset.Tables(0).Rows(iRow).Item("STARTTIME"), "HH:mm") '上班时间
                            T5.Item(1, T5.Rows.Count - 1).Value = Format(MyDataset.Tables(0).Rows(iRow).Item("ENDTIME"), "HH:mm") '下班时间
                        Case 6
                            Try
                                If CInt(MyDataset.Tables(0).Rows(iRow).Item("CSTBOVertime")) = 1 Then
                                    beforOTcheck6.CheckState = CheckState.Checked
                                    Try
                                        beforTimeStart6.Text = Format(MyDataset.Tables(0).Rows(iRow).Item("STBOVertime"), "HH:mm")
                                    Catch ex As Exception
                                        beforTimeStart6.Text = ""
                                    End Try

                                    Try
                                        beforTimeStop6.Text = Format(MyDataset.Tables(0).Rows(iRow).Item("STOBOVertime"), "HH:mm")
                                    Catch ex As Exception
                                        beforTimeStop6.Text = ""
                                    End Try
                                    If CInt(MyDataset.Tables(0).Rows(iRow).Item("BEase")) = 0 Then
                                        beforNoMust6.Checked = True
                                        beforMust6.Checked = False
                                    Else
                                        beforNoMust6.Checked = False
                                        beforMust6.Checked = True
                                    End If
                                Else
                                    beforOTcheck6.CheckState = CheckState.Unchecked
                                End If

                                If CInt(MyDataset.Tables(0).Rows(iRow).Item("CSTAOVertime")) = 1 Then
                                    afterOTcheck6.CheckState = CheckState.Checked
                                    Try
                                        afterTimeStart6.Text = Format(MyDataset.Tables(0).Rows(iRow).Item("STAOVertime"), "HH:mm")
                                    Catch ex As Exception
                                        afterTimeStart6.Text = ""
                                    End Try

                                    Try
                                        afterTimeStop6.Text = Format(MyDataset.Tables(0).Rows(iRow).Item("STOAOVertime"), "HH:mm")
                                    Catch ex As Exception
                                        afterTimeStop6.Text = ""
                                    End Try
                                    ' If AEase cannot be converted, the exception leaves this Try
                                    ' after afterOTcheck6 and both time boxes are already set.
                                    ' Those settings stay, while the Must pair keeps its earlier
                                    ' state.
                                    If CInt(MyDataset.Tables(0).Rows(iRow).Item("AEase")) = 0 Then
                                        afterNoMust6.Checked = True
                                        afterMust6.Checked = False
                                    Else
                                        afterNoMust6.Checked = False
                                        afterMust6.Checked = True
                                    End If
                                Else
                                    afterOTcheck6.CheckState = CheckState.Unchecked
                                End If
                            Catch ex As Exception

                            End Try
                            T6.Rows.Add()
                            T6.Item(0, T6.Rows.Count - 1).Value = Format(MyDataset.Tables(0).Rows(iRow).Item("STARTTIME"), "HH:mm") '上班时间
                            T6.Item(1, T6.Rows.Count - 1).Value = Format(MyDataset.Tables(0).Rows(iRow).Item("ENDTIME"), "HH:mm") '下班时间
                        ' SDAYS = 0 feeds the seventh group, with controls ending in 7 and grid
                        ' T7. This is the only Case whose number differs from its control suffix.
                        Case 0
                            Try
                                If CInt(MyDataset.Tables(0).Rows(iRow).Item("CSTBOVertime")) = 1 Then
                                    beforOTcheck7.CheckState = CheckState.Checked
                                    Try
                                        beforTimeStart7.Text = Format(MyDataset.Tables(0).Rows(iRow).Item("STBOVertime"), "HH:mm")
                                    Catch ex As Exception
                                        beforTimeStart7.Text = ""
                                    End Try

                                    Try
                                        beforTimeStop7.Text = Format(MyDataset.Tables(0).Rows(iRow).Item("STOBOVertime"), "HH:mm")
                                    Catch ex As Exception
                                        beforTimeStop7.Text = ""
                                    End Try
                                    If CInt(MyDataset.Tables(0).Rows(iRow).Item("BEase")) = 0 Then
                                        beforNoMust7.Checked = True
                                        beforMust7.Checked = False
                                    Else
                                        beforNoMust7.Checked = False
                                        beforMust7.Checked = True
                                    End If
                                Else
                                    beforOTcheck7.CheckState = CheckState.Unchecked
                                End If

                                If CInt(MyDataset.Tables(0).Rows(iRow).Item("CSTAOVertime")) = 1 Then
                                    afterOTcheck7.CheckState = CheckState.Checked
                                    Try
                                        afterTimeStart7.Text = Format(MyDataset.Tables(0).Rows(iRow).Item("STAOVertime"), "HH:mm")
                                    Catch ex As Exception
                                        afterTimeStart7.Text = ""
                                    End Try

                                    Try
                                        afterTimeStop7.Text = Format(MyDataset.Tables(0).Rows(iRow).Item("STOAOVertime"), "HH:mm")
                                    Catch ex As Exception
                                        afterTimeStop7.Text = ""
                                    End Try
                                    If CInt(MyDataset.Tables(0).Rows(iRow).Item("AEase")) = 0 Then
                                        afterNoMust7.Checked = True
                                        afterMust7.Checked = False
                                    Else
                                        afterNoMust7.Checked = False
                                        afterMust7.Checked = True
                                    End If
                                Else
                                    afterOTcheck7.CheckState = CheckState.Unchecked
                                End If
                            Catch ex As Exception

                            End Try
                            ' Day-0 records are listed in T7, in the same two columns as the other
                            ' grids.
                            T7.Rows.Add()
                            T7.Item(0, T7.Rows.Count - 1).Value = Format(MyDataset.Tables(0).Rows(iRow).Item("STARTTIME"), "HH:mm") '上班时间
                            T7.Item(1, T7.Rows.Count - 1).Value = Format(MyDataset.Tables(0).Rows(iRow).Item("ENDTIME"), "HH:mm") '下班时间
                    End Select

                Next iRow
            End If

        Catch ex As Exception
            ' Any error from the query, from a conversion outside the inner Try blocks, or from a
            ' grid write lands here. The connection is closed if it is still open and nothing else
            ' is done, so rows already added remain and the form can show part of a plan.
            If clsConn.DBConn.State = ConnectionState.Open Then
                clsConn.DBConn.Close()
            End If
        End Try
    End Function

    ''' <summary>
    ''' Shows the plan named by My.Settings.NUMRUNID in the day grids when the screen opens.
    ''' </summary>
    Private Sub frm_Table_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The setting is passed as text and converted inside SiftTablevalue, so a non-numeric
        ' NUMRUNID opens an empty form rather than raising an error.
        SiftTablevalue(My.Settings.NUMRUNID)
    End Sub

    ''' <summary>
    ''' Clears the seven days' overtime controls: the check boxes and the start and stop times.
    ''' </summary>
    Private Sub TextClear()
        ' Only check boxes and time text are reset, and the Must and NoMust buttons are left as
        ' they are. SiftTablevalue calls this before loading, so any day the loaded plan does not
        ' mention stays blank.
        beforOTcheck1.CheckState = CheckState.Unchecked
        beforTimeStart1.Text = ""
        beforTimeStop1.Text = ""
        afterOTcheck1.CheckState = CheckState.Unchecked
        afterTimeStart1.Text = ""
        afterTimeStop1.Text = ""
        beforOTcheck2.CheckState = CheckState.Unchecked
        beforTimeStart2.Text = ""
        beforTimeStop2.Text = ""
        afterOTcheck2.CheckState = CheckState.Unchecked
        afterTimeStart2.Text = ""
        afterTimeStop2.Text = ""
        beforOTcheck3.CheckState = CheckState.Unchecked
        beforTimeStart3.Text = ""
        beforTimeStop3.Text = ""
        afterOTcheck3.CheckState = CheckState.Unchecked
        afterTimeStart3.Text = ""
        afterTimeStop3.Text = ""
        beforOTcheck4.CheckState = CheckState.Unchecked
        beforTimeStart4.Text = ""
        beforTimeStop4.Text = ""
        afterOTcheck4.CheckState = CheckState.Unchecked
        afterTimeStart4.Text = ""
        afterTimeStop4.Text = ""
        beforOTcheck5.CheckState = CheckState.Unchecked
        beforTimeStart5.Text = ""
        beforTimeStop5.Text = ""
        afterOTcheck5.CheckState = CheckState.Unchecked
        afterTimeStart5.Text = ""
        afterTimeStop5.Text = ""
        beforOTcheck6.CheckState = CheckState.Unchecked
        beforTimeStart6.Text = ""
        beforTimeStop6.Text = ""
        afterOTcheck6.CheckState = CheckState.Unchecked
        afterTimeStart6.Text = ""
        afterTimeStop6.Text = ""
        beforOTcheck7.CheckState = CheckState.Unchecked
        beforTimeStart7.Text = ""
        beforTimeStop7.Text = ""
        afterOTcheck7.CheckState = CheckState.Unchecked
        afterTimeStart7.Text = ""
        afterTimeStop7.Text = ""
    End Sub

End Class
