''' <summary>
''' The main window: an MDI container whose menu opens the program's screens as its children.
''' </summary>
Public Class MDIParentmain

    Private Sub OpenChild(ByVal f As Form)
        f.MdiParent = Me
        f.Show()
    End Sub

End Class
