''' <summary>
''' Opens the home child window through the main window's menu. It checks that home is the only MDI
''' child, that its four tab titles are in order, the first tab of TabControl2, and where SBXPC1 and
''' fgGroup sit.
''' </summary>
Public Class HomeTests

    <Fact>
    Public Sub HomeOpensFromTheMainWindowWithItsTabsAndControls()
        Dim main As New LanroBex.MDIParentmain()
        main.Show()
        Try
            main.mnuHome.PerformClick()
            Dim home = Assert.IsType(Of LanroBex.frm_home)(Assert.Single(main.MdiChildren))
            Assert.True(home.Visible)
            Assert.Equal(New String() {"Pass Time", "User Setting", "Setting", "Group Setting"},
                         home.TabControl1.TabPages.Cast(Of TabPage)().Select(Function(p) p.Text).ToArray())
            Assert.Equal("Force Door State", home.TabControl2.TabPages(0).Text)
            Assert.Same(home.TabPage1, home.SBXPC1.Parent)
            Assert.NotNull(home.fgGroup.Parent)
        Finally
            ' Closing in Finally keeps a failed assertion from leaving the main window open.
            main.Close()
        End Try
    End Sub

End Class
