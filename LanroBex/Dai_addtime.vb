' Fills a department combo from DEPARTMENTS when the form loads. It then fills an employee combo
' with the UserINFO rows whose DEFAULTDEPTID equals the selected department, and it refills that
' combo whenever the department selection changes. CallDept and sName share the DBConn field and
' open and close it around each fill.
Imports System.Data.OleDb
Public Class Dai_addtime
    ''' <summary>
    ''' Each query method replaces this with a fresh connection built from clsConn.strCon, so no
    ''' connection stays open between calls.
    ''' </summary>
    Dim DBConn As New OleDbConnection

    Private Sub Dai_addtime_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Departments must load first, because sName filters on txtdept.SelectedValue, which
            ' is empty until txtdept is bound.
            CallDept()
            sName()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btcancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btcancel.Click
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub CallDept()

        Try
            Dim StrSqlAdp As String = ""

            Dim AdpCbo As OleDbDataAdapter
            Dim dtsCbo As DataSet


            DBConn = New OleDbConnection(clsConn.strCon)

            If DBConn.State = ConnectionState.Closed Then DBConn.Open()
            StrSqlAdp = "Select * from DEPARTMENTS"

            AdpCbo = New OleDbDataAdapter(StrSqlAdp, DBConn)
            dtsCbo = New DataSet


            AdpCbo.Fill(dtsCbo, "Tdp")
            If DBConn.State = ConnectionState.Open Then DBConn.Close()

            ' An empty DEPARTMENTS table leaves txtdept with whatever binding it already had.
            If dtsCbo.Tables(0).Rows.Count <> 0 Then
                txtdept.DataSource = dtsCbo.Tables(0)
                ' Because the query is Select *, the value and display columns are taken by
                ' position: the first column is the key and the second is shown. Reordering the
                ' table's columns changes what the combo binds.
                txtdept.ValueMember = dtsCbo.Tables(0).Columns(0).ColumnName
                txtdept.DisplayMember = dtsCbo.Tables(0).Columns(1).ColumnName

            End If
            AdpCbo.Dispose()
            dtsCbo.Dispose()
            DBConn.Close()
            DBConn.Dispose()

        Catch ex As Exception
            If DBConn.State = ConnectionState.Open Then DBConn.Close()
            MsgBox(ex.Message)

        End Try
    End Sub
    ''' <summary>
    ''' Gets its result by binding txtemployee straight to the query's table, not to dt.
    ''' </summary>
    Private Function sName()
        Dim dt As New DataTable
        dt.Clear()
        dt = New DataTable("At")
        Dim dc As DataColumn = New DataColumn("name", Type.GetType("System.String"))
        dt.Columns.Add(dc)
        Dim dc2 As DataColumn = New DataColumn("id", Type.GetType("System.String"))
        dt.Columns.Add(dc2)
        Try

            Dim StrSqlAdp As String = ""

            Dim AdpCbo As OleDbDataAdapter
            Dim dtsCbo As DataSet


            DBConn = New OleDbConnection(clsConn.strCon)

            If DBConn.State = ConnectionState.Closed Then DBConn.Open()
            StrSqlAdp = "Select Name ,USERID from UserINFO "

            ' OleDb binds "?" placeholders by position, so the name given to the parameter below
            ' has no effect on matching.
            StrSqlAdp = StrSqlAdp & " Where DEFAULTDEPTID=?"
            AdpCbo = New OleDbDataAdapter(StrSqlAdp, DBConn)
            AdpCbo.SelectCommand.Parameters.AddWithValue("@DEFAULTDEPTID", txtdept.SelectedValue)
            dtsCbo = New DataSet


            AdpCbo.Fill(dtsCbo, "Tdp")
            If DBConn.State = ConnectionState.Open Then DBConn.Close()

            ' An empty result clears txtemployee.
            If dtsCbo.Tables(0).Rows.Count <> 0 Then
                txtemployee.DataSource = dtsCbo.Tables(0)
                ' These ordinals follow the select list: USERID (column 1) becomes the value and
                ' Name (column 0) is shown.
                txtemployee.ValueMember = dtsCbo.Tables(0).Columns(1).ColumnName
                txtemployee.DisplayMember = dtsCbo.Tables(0).Columns(0).ColumnName

            Else
                txtemployee.DataSource = Nothing
            End If
        Catch ex As Exception
            ' Errors here are swallowed without a message, unlike in CallDept.
            If DBConn.State = ConnectionState.Open Then DBConn.Close()

        End Try
    End Function

    Private Sub txtdept_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtdept.SelectedIndexChanged
        Try
            sName()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Both this handler and the SelectedIndexChanged handler call sName, so one change of
    ''' selection can run the employee query twice.
    ''' </summary>
    Private Sub txtdept_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtdept.SelectedValueChanged
        Try
            sName()
        Catch ex As Exception

        End Try
    End Sub
End Class
