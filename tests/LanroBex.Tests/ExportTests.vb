''' <summary>
''' Drives the export dialog Dai_exporttxt and the frm_ExportText form through their controls. Each
''' test gives the dialog a grid through dgview, shows it, then reads its list, text and radio
''' controls; the field list is read by Fields. The buttons on frm_ExportText open the dialog
''' modally. FieldsOfDialogOpenedBy therefore hooks Application.Idle, so the dialog can be read and
''' closed while PerformClick is still blocked in the modal loop.
''' </summary>
Public Class ExportTests

    Private Shared Function Fields(ByVal d As LanroBex.Dai_exporttxt) As String()
        Return d.ListBox1.Items.Cast(Of String)().ToArray()
    End Function

    <Fact>
    Public Sub DialogOpenedOnAGridListsItsColumnsAsFields()
        Dim grid As New DataGridView()
        ' Column name and header text differ only in case, so the assertion below shows that the
        ' dialog lists header texts.
        grid.Columns.Add("badgenumber", "Badgenumber")
        grid.Columns.Add("name", "Name")
        Using d As New LanroBex.Dai_exporttxt()
            d.dgview = grid
            d.Show()
            Assert.Equal({"Badgenumber", "Name"}, Fields(d))
        End Using
    End Sub

    <Fact>
    Public Sub DialogWithoutSavedSettingsTakesTheDefaultsOfItsCode()
        Using d As New LanroBex.Dai_exporttxt()
            d.dgview = New DataGridView()
            d.Show()
            ' These are the dialog's default values, so the test relies on no saved export
            ' settings being present.
            Assert.Equal("00000", d.TextBox4.Text)
            Assert.Equal("HH:mm:ss", d.comboBox2.Text)
            Assert.False(d.txtRdascii.Checked)
            Assert.True(d.RadioButton1.Checked)
        End Using
    End Sub

    <Fact>
    Public Sub FileTypePicksTheOutputPath()
        Using d As New LanroBex.Dai_exporttxt()
            d.dgview = New DataGridView()
            d.Show()
            d.RadioButton4.Checked = True
            ' Choosing RadioButton4 rewrites Txtdir to a .csv path under the startup folder and
            ' writes the same path to the strex setting.
            Assert.Equal(Application.StartupPath & "\OutputData.csv", d.Txtdir.Text)
            Assert.Equal(d.Txtdir.Text, LanroBex.My.MySettings.Default.strex)
        End Using
    End Sub

    <Fact>
    Public Sub ExportButtonsOpenTheDialogOnTheTabsGrid()
        Using f As New LanroBex.frm_ExportText()
            f.DataGridView1.Columns.Add("a", "InGrid1")
            f.DataGridView2.Columns.Add("b", "InGrid2")
            f.Show()
            ' With the second tab selected, btsaveto is expected to use DataGridView2, while
            ' btsendto still uses DataGridView1.
            f.TabControl1.SelectedIndex = 1
            Assert.Equal({"InGrid2"}, FieldsOfDialogOpenedBy(f.btsaveto))
            Assert.Equal({"InGrid1"}, FieldsOfDialogOpenedBy(f.btsendto))
        End Using
    End Sub

    ' The dialog is modal: an Idle handler reads its fields and closes it.
    Private Shared Function FieldsOfDialogOpenedBy(ByVal b As Button) As String()
        ' Stays Nothing if the dialog never became visible, so the caller's assertion fails.
        Dim seen As String() = Nothing
        Dim idle As EventHandler =
            Sub(s, e)
                ' Idle fires repeatedly while the modal loop waits; the Visible check skips the
                ' calls made before the dialog appears.
                Dim d = Application.OpenForms.OfType(Of LanroBex.Dai_exporttxt)().FirstOrDefault()
                If d IsNot Nothing AndAlso d.Visible Then
                    seen = Fields(d)
                    ' Closing ends the modal loop, so PerformClick returns.
                    d.Close()
                End If
            End Sub
        AddHandler Application.Idle, idle
        Try
            b.PerformClick()
        Finally
            ' Removed in Finally so that later Idle events do not close other dialogs.
            RemoveHandler Application.Idle, idle
        End Try
        Return seen
    End Function

End Class
