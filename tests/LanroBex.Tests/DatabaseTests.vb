''' <summary>
''' Checks the program's database layer through its own clsConn and OleDb classes. A missing
''' database file is rebuilt empty from the schema, a ? parameter selects by position, and
''' InsertSystemLog adds one row per call. The add-time dialog opened from the main menu lists the
''' departments and filters employees by the chosen one. No test removes what it inserts, so counts
''' are taken relative to before, the newest log row is read, and departments are looked up by name
''' at their highest DEPTID.
''' </summary>
Public Class DatabaseTests

    <Fact>
    Public Sub AFreshDatabaseIsMadeFromTheSchemaWhenItsFileIsMissing()
        ' The file is deleted first, so the empty USERINFO seen next comes from a database made
        ' anew when the connection opens.
        IO.File.Delete(DbFile())
        LanroBex.clsConn.ConnectDBsql(LanroBex.clsConn.DBConn)
        LanroBex.clsConn.DBConn.Close()
        Assert.True(IO.File.Exists(DbFile()))
        Assert.Equal(0, Sql("SELECT * FROM USERINFO").Rows.Count)
    End Sub

    <Fact>
    Public Sub AParameterisedQueryReturnsTheMatchingRowsAndNoneForNoMatch()
        Sql("INSERT INTO USERINFO (Badgenumber, Name, DEFAULTDEPTID) VALUES ('901', 'Param A', 901), ('902', 'Param B', 902)")
        Dim adapterType = GetType(LanroBex.MDIParentmain).Assembly.GetType("System.Data.OleDb.OleDbDataAdapter")
        For Each dept In {901, 999}
            Dim adapter As Object = Activator.CreateInstance(adapterType, "SELECT Name FROM USERINFO WHERE DEFAULTDEPTID=?", LanroBex.clsConn.DBConn)
            ' The parameter name is ignored; the value fills the single ? by position.
            adapter.SelectCommand.Parameters.AddWithValue("@DEFAULTDEPTID", dept)
            Dim ds As New DataSet
            adapter.Fill(ds, "t")
            ' Department 999 has no rows, so an empty array is expected rather than an error.
            Assert.Equal(If(dept = 901, {"Param A"}, New String() {}),
                         ds.Tables(0).Rows.Cast(Of DataRow).Select(Function(r) r("Name").ToString).ToArray())
        Next
    End Sub

    <Fact>
    Public Sub InsertSystemLogWritesOneRowPerCall()
        Dim before = Sql("SELECT * FROM SYSTEMLOG").Rows.Count
        LanroBex.clsConn.InsertSystemLog("admin", "ลืมลงเวลา เข้า/ออก", "bag")
        Dim rows = Sql("SELECT USERNAME, FORMTEXT, USERBAG, LOGTIME FROM SYSTEMLOG").Rows
        Assert.Equal(before + 1, rows.Count)
        Assert.Equal({"admin", "ลืมลงเวลา เข้า/ออก", "bag"}, {rows(rows.Count - 1)(0), rows(rows.Count - 1)(1), rows(rows.Count - 1)(2)})
        ' LOGTIME must be read back as a Date, not as text.
        Assert.IsType(Of Date)(rows(rows.Count - 1)(3))
    End Sub

    <Fact>
    Public Sub AddtimeOpensFromTheMenuWithTheDepartmentsAndTheChosenDepartmentsEmployees()
        Sql("INSERT INTO DEPARTMENTS (DEPTNAME) VALUES ('Sales'), ('Stock'), ('Empty')")
        Dim sales = Sql("SELECT DEPTID FROM DEPARTMENTS WHERE DEPTNAME='Sales' ORDER BY DEPTID DESC").Rows(0)(0)
        Dim stock = Sql("SELECT DEPTID FROM DEPARTMENTS WHERE DEPTNAME='Stock' ORDER BY DEPTID DESC").Rows(0)(0)
        Sql("INSERT INTO USERINFO (Badgenumber, Name, DEFAULTDEPTID) VALUES ('1', 'Anan', ?), ('2', 'Boon', ?)", sales, stock)
        Dim main As New LanroBex.MDIParentmain()
        main.Show()
        Try
            main.mnuAddtime.PerformClick()
            Dim f = Assert.IsType(Of LanroBex.Dai_addtime)(Assert.Single(main.MdiChildren))
            Dim depts = f.txtdept.Items.Cast(Of DataRowView).Select(Function(r) r("DEPTNAME").ToString).ToList()
            Assert.Contains("Sales", depts)
            Assert.Contains("Stock", depts)
            ' Each SelectedValue change must refill txtemployee with only that department's
            ' employees; Empty has none.
            f.txtdept.SelectedValue = sales
            Assert.Equal({"Anan"}, f.txtemployee.Items.Cast(Of DataRowView).Select(Function(r) r("Name").ToString).ToArray())
            f.txtdept.SelectedValue = stock
            Assert.Equal({"Boon"}, f.txtemployee.Items.Cast(Of DataRowView).Select(Function(r) r("Name").ToString).ToArray())
            f.txtdept.SelectedValue = Sql("SELECT DEPTID FROM DEPARTMENTS WHERE DEPTNAME='Empty' ORDER BY DEPTID DESC").Rows(0)(0)
            Assert.Empty(f.txtemployee.Items)
        Finally
            main.Close()
        End Try
    End Sub

End Class
