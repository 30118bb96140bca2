''' <summary>
''' The main window: an MDI container whose menu opens the program's screens as its children.
''' </summary>
Public Class MDIParentmain

    ''' <summary>
    ''' Setting MdiParent before Show makes the form open inside this window rather than as a
    ''' separate top-level window.
    ''' </summary>
    Private Sub OpenChild(ByVal f As Form)
        f.MdiParent = Me
        f.Show()
    End Sub

    ''' <summary>
    ''' Each click builds a new form, so clicking a menu item twice opens two independent copies of
    ''' that screen; none of these handlers checks for one already open.
    ''' </summary>
    Private Sub mnuHome_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuHome.Click
        OpenChild(New frm_home)
    End Sub

    Private Sub mnuAddtime_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuAddtime.Click
        OpenChild(New Dai_addtime)
    End Sub

    Private Sub mnuExportText_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuExportText.Click
        OpenChild(New frm_ExportText)
    End Sub

    Private Sub mnuTable_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuTable.Click
        OpenChild(New frm_Table)
    End Sub

    Private Sub mnuTableshift_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuTableshift.Click
        OpenChild(New Dai_Tableshift)
    End Sub

    Private Sub mnuOptionshift_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuOptionshift.Click
        OpenChild(New Dai_Optionshift)
    End Sub

    Private Sub mnuMachine_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuMachine.Click
        OpenChild(New frm_machine)
    End Sub

End Class
