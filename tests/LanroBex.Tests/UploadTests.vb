''' <summary>
''' Sends employees from the database to the terminal through Dai_Upload and checks the result
''' through LanroBex.Stubs.Terminal. Each test inserts its own badges into USERINFO and TEMPLATE,
''' opens the dialog with OpenUpload, ticks rows with Tick and clicks btdownload. Users that reach
''' the terminal are removed again with term_delete_user, so other classes sharing the terminal see
''' its usual users.
''' </summary>
Public Class UploadTests

    ''' <summary>Takes a user this class sent off the stand-in terminal, which the other tests share.</summary>
    <Runtime.InteropServices.DllImport("LanroTerminal", EntryPoint:="term_delete_user")>
    Private Shared Function DeleteFromTerminal(ByVal enroll As Integer) As Boolean
    End Function

    ''' <summary>The upload dialog for the clock at ip, open on the employees of the database.</summary>
    Private Shared Function OpenUpload(ByVal ip As String) As LanroBex.Dai_Upload
        Dim d As New LanroBex.Dai_Upload With {.G8Name = "Front", .G8IP = ip, .G8Port = "5005", .G8MacNum = "1", .G8IDSub = "1",
                                               .G8MType = "3", .G8Con = "1", .G8Pw = "0", .G8Genaretion = "G8"}
        d.Show()
        Return d
    End Function

    ''' <summary>Ticks only the rows of these badge numbers.</summary>
    Private Shared Sub Tick(ByVal d As LanroBex.Dai_Upload, ByVal ParamArray badges() As String)
        ' btcancel is expected to untick every row first, so only the given badges end up ticked.
        d.btcancel.PerformClick()
        For Each row As DataGridViewRow In d.DataGridView1.Rows
            ' Column 1 holds the badge number and column 0 the tick box.
            If badges.Contains(CStr(row.Cells(1).Value)) Then row.Cells(0).Value = True
        Next
    End Sub

    <Fact>
    Public Sub SendingTwoEmployeesPutsThemWithTheirNamesAndTemplatesOnTheClock()
        Sql("INSERT INTO USERINFO (Badgenumber, Name, privilege) VALUES ('711', 'Up One', 1), ('712', 'Up Two', 0), ('713', 'Up Three', 0)")
        ' INSERT OR REPLACE lets a rerun over the same database overwrite these templates. ASCII
        ' bytes let the terminal's templates be compared as strings.
        Sql("INSERT OR REPLACE INTO TEMPLATE (Badgenumber, FINGERID, TEMPLATE) VALUES ('711', 0, ?), ('711', 3, ?), ('712', 0, ?)",
            Text.Encoding.ASCII.GetBytes("T711F0"), Text.Encoding.ASCII.GetBytes("T711F3"), Text.Encoding.ASCII.GetBytes("T712F0"))
        Try
            Using d = OpenUpload("127.0.0.1")
                Tick(d, "711", "712")
                d.btdownload.PerformClick()
            End Using
            ' 713 was left unticked, so the terminal has no name for it.
            Assert.Equal({"Up One", "Up Two", Nothing}, {711, 712, 713}.Select(Function(n) LanroBex.Stubs.Terminal.UserName(n)).ToArray())
            Assert.Equal({"T711F0", "T711F3", "T712F0"}, {LanroBex.Stubs.Terminal.Template(711, 0), LanroBex.Stubs.Terminal.Template(711, 3), LanroBex.Stubs.Terminal.Template(712, 0)})
        Finally
            ' Deleted in Finally so a failed assertion still takes these users off the terminal.
            DeleteFromTerminal(711)
            DeleteFromTerminal(712)
        End Try
    End Sub

    <Fact>
    Public Sub AClockThatDoesNotAnswerIsLeftAsItWasAndTheListSaysSo()
        Sql("INSERT INTO USERINFO (Badgenumber, Name) VALUES ('721', 'Not Sent')")
        Sql("INSERT OR REPLACE INTO TEMPLATE (Badgenumber, FINGERID, TEMPLATE) VALUES ('721', 0, ?)", Text.Encoding.ASCII.GetBytes("T721F0"))
        Using d = OpenUpload("127.0.0.2")
            Tick(d, "721")
            d.btdownload.PerformClick()
            Assert.Contains(LanroBex.mdtext.txtCheckConnect, d.ListBox1.Items.Cast(Of String)())
        End Using
        ' Checked after the dialog is disposed, so nothing was sent at any point while it was
        ' open.
        Assert.Null(LanroBex.Stubs.Terminal.UserName(721))
        Assert.Null(LanroBex.Stubs.Terminal.Template(721, 0))
    End Sub

    <Fact>
    Public Sub TheSearchKeepsOnlyTheMatchingRows()
        ' Deleting first keeps a rerun over the same database from adding these two badges twice.
        Sql("DELETE FROM USERINFO WHERE Badgenumber IN ('731', '732')")
        Sql("INSERT INTO USERINFO (Badgenumber, Name) VALUES ('731', 'Kept Somsak'), ('732', 'Other Malee')")
        Using d = OpenUpload("127.0.0.1")
            d.ToolStripTextBox1.Text = "Somsak"
            d.ToolStripButton1.PerformClick()
            ' Only 731, whose name contains Somsak, survives the search.
            Assert.Equal({"731"}, d.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(1).Value)).ToArray())
        End Using
    End Sub

End Class
