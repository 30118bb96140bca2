Imports System.Reflection

Public Class StartupTests

    <Fact>
    Public Sub StartupCreatesAndShowsTheMainWindow()
        Dim app As New LanroBex.My.MyApplication()
        Dim flags = BindingFlags.Instance Or BindingFlags.NonPublic
        ' OnCreateMainForm is not public, so it is called through reflection; it assigns MainForm,
        ' which is read back the same way.
        app.GetType().GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        Dim main As Form = app.GetType().GetProperty("MainForm", flags Or BindingFlags.Public).GetValue(app)
        Assert.IsType(Of LanroBex.MDIParentmain)(main)
        ' No Run call is made, so the form is shown by hand.
        main.Show()
        Try
            Assert.True(main.Visible)
            Assert.True(main.IsMdiContainer)
            Assert.NotNull(main.MainMenuStrip)
        Finally
            main.Close()
        End Try
    End Sub

End Class
